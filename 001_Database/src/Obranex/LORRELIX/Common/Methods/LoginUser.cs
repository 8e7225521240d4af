/*
 * Loads database settings from an XML config into shared static fields, then builds a pooled GBase
 * connection string from them. The config holds add elements with key and value attributes.
 * InitLoginInfo must run before connectionString or the other fields hold config values. It reads
 * each key through LoadXml, which reparses the whole file per key. SaveConfig rewrites one
 * existing key in the same file but does not refresh the static fields.
 */
using System.Xml;
using System.IO;
using System;
namespace Obranex.LORRELIX.Common.Methods
{
    public static class LoginUser
    {
        public static string userID = "";
        public static string userName = "";
        public static string dataSource = "";
        public static string initialCatalog = "";
        public static string connectionString = "";
        /// <summary>
        /// Starts true and is only ever set to false, so after one failed call a later successful
        /// InitLoginInfo does not restore it.
        /// </summary>
        public static bool initialSucceeded = true;
        /// <summary>
        /// These defaults last only until the file loads: LoadXml returns "" for a missing key, so
        /// a config without "type" leaves sqlType as "" rather than "0".
        /// </summary>
        public static string sqlType = "0";
        public static string frmHelp = "1";
        public static string productSort = "";
        public static string serverIP = "";
        public static int protoNum = 0;
        /// <summary>
        /// The base directory ends with a separator, so the first GetParent only drops it and the
        /// second gives the folder above the executable's: the config is expected in a "dbconfig"
        /// folder beside the executable's folder, not inside it.
        /// </summary>
        public static readonly string configName =Directory.GetParent(Directory.GetParent(AppDomain.CurrentDomain.BaseDirectory).FullName).FullName + @"\dbconfig\tz.config";
        public static string passwordEncode = "<password-encode-key>";

        public static void InitLoginInfo()
        {
            // A missing file leaves every field at its prior value, connectionString included.
            if (!File.Exists(configName))
            {
                initialSucceeded = false;
                return;
            }
            try
            {
                // serverIP and dataSource are both filled from the same "Data Source" key.
                serverIP = LoadXml(configName, "Data Source");
                dataSource = LoadXml(configName, "Data Source");
                initialCatalog = LoadXml(configName, "Initial Catalog");
                sqlType = LoadXml(configName, "type");
                frmHelp = LoadXml(configName, "FrmHelp");
                productSort = LoadXml(configName, "productSort");
                string protoNumText = LoadXml(configName, "protoNum");
                // An empty or non-numeric value (LoadXml gives "" for a missing key) fails to
                // parse and keeps protoNum's previous value, 0 at first, without marking the load
                // as failed.
                try
                {
                    protoNum = int.Parse(protoNumText);
                }
                catch { }
            }
            catch (Exception e)
            {
                Console.Error.WriteLine(e.Message);
                initialSucceeded = false;
                return;
            }
            // Both values must be non-empty, otherwise connectionString keeps its previous value
            // while initialSucceeded stays true; for example, a config with a Data Source but no
            // Initial Catalog leaves connectionString as "".
            if (!dataSource.Equals("") && !initialCatalog.Equals(""))
            {
                GBase.Data.GBaseClient.GBaseConnectionStringBuilder gcsb 
                    = new GBase.Data.GBaseClient.GBaseConnectionStringBuilder();
                gcsb.Server = dataSource;
                gcsb.Database = initialCatalog;
                // The port is fixed here, not read from the config.
                gcsb.Port = 5459;
                // Credentials are read only when a connection string is built and are kept only
                // inside it, not in separate fields.
                gcsb.UserID = LoadXml(configName, "User ID");
                gcsb.Password = LoadXml(configName, "Password");
                gcsb.CharacterSet = "utf8";
                // Connections opened with this string share a pool of at most 10.
                gcsb.Pooling = true;
                gcsb.MaximumPoolSize = 10;
                connectionString = gcsb.ToString();
            }
        }

        /// <summary>
        /// Reloads and reparses the file on every call, so InitLoginInfo parses it nine times; any
        /// load or parse failure yields "".
        /// </summary>
        public static string LoadXml(string strFileName, string configKey)
        {

            // 默认返回空字符串
            string configValue = "";

            try
            {

                XmlDocument xdoc = new XmlDocument();
                xdoc.XmlResolver = null;
                //通过给定的文件名和路径装载xml文件（相对或绝对路径）
                xdoc.Load(strFileName);

                //获取在XML中某个指定标签的集合
                XmlNodeList nodes = xdoc.GetElementsByTagName("add");
                // The first add element whose key matches exactly, case included, supplies the
                // value.
                for (int i = 0; i < nodes.Count; i++)
                {

                    // An add element without a key attribute makes xa null and throws here, so the
                    // catch returns "" even if a later element would match.
                    XmlAttribute xa = nodes[i].Attributes["key"];
                    if (xa.Value == "" + configKey + "")
                    {

                        xa = nodes[i].Attributes["value"];
                        // 返回匹配的配置项
                        configValue = xa.Value;
                        break;
                    }
                }

            }
            catch { }

            return configValue;
        }

        public static void SaveConfig(string configKey, string configValue)
        {
            try
            {
                XmlDocument xdoc = new XmlDocument();
                xdoc.XmlResolver = null;
                xdoc.Load(configName);

                XmlNodeList nodes = xdoc.GetElementsByTagName("add");
                // Only an existing entry is changed: if no add element has the key, the file is
                // still saved, but no entry is added.
                for (int i = 0; i < nodes.Count; i++)
                {

                    XmlAttribute xa = nodes[i].Attributes["key"];
                    if (xa.Value == "" + configKey + "")
                    {

                        xa = nodes[i].Attributes["value"];
                        // Only the file changes; the static fields keep their old values until
                        // InitLoginInfo runs again.
                        xa.Value = configValue;
                        break;
                    }
                }
                // Reached only if loading and the loop raise nothing; any exception, such as a
                // matching entry without a value attribute, skips the save and is swallowed, so
                // callers cannot tell whether it was written.
                xdoc.Save(configName);
            }
            catch { }
        }

    }

}

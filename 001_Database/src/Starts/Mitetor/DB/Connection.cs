/*
 * Creates an unopened OracleConnection from the OracleConnectString application setting, logging
 * start, return and any error through its own DBLog. The setting is read only while connectString
 * is still empty, so one instance reuses the value on later calls, while callers that build a new
 * Connection each time read the setting each time.
 */
using System;
using System.Configuration;
using Oracle.DataAccess.Client;
using Starts.Mitetor.Log;

namespace Starts.Mitetor.DB
{

	/// <summary>
	/// データベース接続クラス
	/// </summary>
	public class Connection
	{
		/// <summary>クラス名を保持するプロパティを生成する</summary>
		private string className = "";

		/// <summary>DB接続文字列を保持する</summary>
		private string connectString="";

		protected DBLog log = null;


		/// <summary>
		/// constructer
		/// </summary>
		public Connection()
		{
			// クラスから「自クラス名」を取得してプロパティに保存する
			System.Type baseType = this.GetType();
			className = baseType.Name;

			// ログ処理を提供するクラスをインスタンス化
			log = new DBLog();
		}


		/// <summary>
		/// データベースに接続する
		/// </summary>
		/// <returns></returns>
		public OracleConnection GetConnect()
		{
			const string FUNC_NAME = "GetConnect";
			log.Write( LogType.DEBUG, className,  FUNC_NAME+"\tstart" );

			try{


				if ( connectString == ""  )
				{
					connectString = ConfigurationSettings.AppSettings["OracleConnectString"];
				}
				
				// Constructing the connection does not open it; the caller must call Open or pass
				// it to something that does.
				OracleConnection target = new OracleConnection( connectString );

				log.Write( LogType.DEBUG, className,  FUNC_NAME+"\treturn" );
				return target;

			}
			catch( Exception e )
			{
				this.Error(e, FUNC_NAME);
				throw e;
			}
		}



		/// <summary>
		/// エラー発生時の処理
		/// </summary>
		/// <param name="e">発生した例外</param>
		/// <param name="funcName">エラー発生時の関数名</param>
		protected void Error(Exception e, string funcName)
		{
			//エラーメッセージ出力
			log.Write( LogType.ERROR, className,  funcName+"\t"+ e.Message );

		}

	}
}

using System;
using System.IO;
using System.Text;

namespace Starts.Mitetor.Log
{
	/// <summary>
	/// ログの種類
	/// </summary>
	public enum LogType
	{
		DEBUG,
		INFO,
		ERROR
	}

	/// <summary>
	/// DBアクセスのログ出力クラス
	/// One line per call, appended to DBLog.log in the application's folder:
	/// time, type, class name and message, separated by tabs.
	/// </summary>
	public class DBLog
	{
		/// <summary>ログファイル</summary>
		public static readonly string LogFile = Path.Combine( AppDomain.CurrentDomain.BaseDirectory, "DBLog.log" );

		private static readonly object fileLock = new object();

		/// <summary>
		/// ログを1行出力する
		/// </summary>
		/// <param name="type">ログの種類</param>
		/// <param name="className">出力元のクラス名</param>
		/// <param name="message">メッセージ</param>
		public void Write( LogType type, string className, string message )
		{
			string line = DateTime.Now.ToString( "yyyy/MM/dd HH:mm:ss.fff" ) + "\t" + type + "\t" + className + "\t" + message + Environment.NewLine;
			lock ( fileLock )
			{
				File.AppendAllText( LogFile, line, Encoding.UTF8 );
			}
		}
	}
}

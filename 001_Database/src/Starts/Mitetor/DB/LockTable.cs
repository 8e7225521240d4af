/*
 * Issues an Oracle LOCK TABLE ... IN EXCLUSIVE MODE statement on a connection the caller supplies,
 * and neither starts nor ends a transaction itself. The table name is checked against an
 * identifier pattern before it is placed into the SQL text.
 */
using System;
using System.Text;
using System.Text.RegularExpressions;
using Oracle.DataAccess.Client;
using Starts.Mitetor.Log;

namespace Starts.Mitetor.DB
{
	/// <summary>
	/// テーブルロッククラス
	/// </summary>
	public class LockTable : BaseQuery
	{
		/// <summary>
		/// constructer
		/// </summary>
		public LockTable()
		{
		}

		/// <summary>
		/// テーブルをロック（トランザクションを行わない）
		/// </summary>
		/// <param name="tableName">ロックするテーブル名</param>
		/// <param name="isWait">TRUE：他セッションの完了まで待機する、FALSE：即リターン</param>
		/// <param name="con">コネクション</param>
		/// <returns>処理結果（TRUE：成功、FALSE:失敗）</returns>
		public bool LockTableWithoutTransact( string tableName,  bool isWait, OracleConnection con )
		{
			const string FUNC_NAME = "LockTableWithoutTransact";
			log.Write( LogType.DEBUG, className,  FUNC_NAME+"\tstart" );

			try
			{
				// テーブル名に識別子以外の文字を許可しない
				if ( tableName == null || !Regex.IsMatch( tableName, @"^[A-Za-z0-9_$#.""]+$" ) )
				{
					// Only letters, digits, _, $, #, dots and double quotes pass, so "SCOTT.EMP"
					// is accepted while a name containing a space or semicolon is rejected.
					throw new ArgumentException( "テーブル名が不正です。", "tableName" );
				}

				StringBuilder buf = new StringBuilder();
				buf.Append( " lock table " );
				buf.Append( tableName );
				buf.Append( " in EXCLUSIVE MODE " );
				if ( !isWait )
				{
					// With NOWAIT, Oracle reports an error at once if another session holds a
					// conflicting lock, and that error is rethrown rather than returned as false.
					buf.Append( " NOWAIT " );
				}

				OracleCommand cmd = new OracleCommand( buf.ToString() );
				log.Write( LogType.INFO, className, FUNC_NAME+"\t"+ GetCommandSQLText( cmd ) );

				cmd.Connection = con;
				// con must already be open, since nothing here opens it.
				cmd.ExecuteNonQuery();

				log.Write( LogType.DEBUG, className,  FUNC_NAME+"\treturn" );
				return true;
			}
			catch( Exception e )
			{
				this.Error( e, FUNC_NAME );
				throw e;
			}
		}
	}
}

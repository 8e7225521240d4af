/*
 * Executes data-changing commands. Write handles everything itself: it opens a new connection,
 * runs one command inside its own transaction, commits, rolls back on any failure before
 * rethrowing, and closes the connection in finally. WriteWithoutTransact only binds the command to
 * a connection the caller has already opened, and the caller commits or rolls back.
 */
using System;
using Oracle.DataAccess.Client;
using Starts.Mitetor.Log;


namespace Starts.Mitetor.DB
{
	/// <summary>
	/// 更新系のSQLを実行するクラス
	/// </summary>
	public class WriteQuery : BaseQuery
	{
		/// <summary>
		/// コンストラクタ
		/// </summary>
		public WriteQuery()
		{
		}
		
		/// <summary>
		/// SQLの更新系を実行する
		/// </summary>
		/// <param name="cmd">SQLのコマンド</param>
		/// <returns>
		///　更新件数
		///　更新系コマンドの場合.影響をうけた行数
		///　それ以外の場合は-1
		/// </returns>
		public int Write( OracleCommand cmd )
		{
			const string FUNC_NAME = "Write";
			log.Write( LogType.DEBUG, className,  FUNC_NAME+"\tstart" );


			OracleConnection cn = null;
			OracleTransaction tr = null;
			try{
				// The SQL is logged before any connection exists, so it appears even when
				// connecting fails.
				log.Write( LogType.INFO, className,  FUNC_NAME+"\t"+ GetCommandSQLText( cmd ) );

				Connection conn = new Connection();
				cn = conn.GetConnect();
				cn.Open();
				cmd.Connection = cn;
				tr = cn.BeginTransaction();
				int ret = cmd.ExecuteNonQuery();
				tr.Commit();

				log.Write( LogType.DEBUG, className,  FUNC_NAME+"\treturn" );
				return ret;
				
			}
			catch( Exception e){
				// tr is still null if the failure came before BeginTransaction, so in that case
				// there is nothing to roll back.
				if ( null!=tr ) tr.Rollback();	//ロールバックを行う
				this.Error( e, FUNC_NAME );
				throw e;
			}
			finally
			{
				if ( null != cn ) 
				{
					cn.Close();
					cn.Dispose();
				}
			}
		}


		/// <summary>
		/// SQLの更新系を実行する（複数）
		/// コネクション、トランザクションは呼び出し元で管理しているため使用しない
		/// </summary>
		/// <param name="cmd">SQLのコマンド</param>
		/// <returns>
		///　更新件数
		///　更新系コマンドの場合.影響をうけた行数
		///　それ以外の場合は-1
		/// </returns>
		public int WriteWithoutTransact( OracleCommand cmd, OracleConnection con )
		{

			const string FUNC_NAME = "WriteWithoutTransact";
			log.Write( LogType.DEBUG, className,  FUNC_NAME+"\tstart" );

			
			try{
				log.Write( LogType.INFO, className,  FUNC_NAME+"\t"+ GetCommandSQLText( cmd ) );

				cmd.Connection = con;
				int ret = cmd.ExecuteNonQuery();


				log.Write( LogType.DEBUG, className,  FUNC_NAME+"\treturn" );
				return ret;
			}
			catch( Exception e)
			{
				this.Error( e, FUNC_NAME );
				throw e;
			}


		}
		
	}
}

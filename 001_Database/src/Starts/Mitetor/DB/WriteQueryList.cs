/*
 * Runs every WriteCommand of a WriteCommandCollection in index order, inside one transaction on
 * one new connection, and records each command's outcome on the command object. The first failure
 * stops the loop, rolls back the whole transaction and rethrows. GetFirstErrorCommand and
 * GetAllResult then read the recorded outcomes from the collection without touching the database.
 */
using System;
using System.Text;
using Oracle.DataAccess.Client;
using Starts.Mitetor.Log;


namespace Starts.Mitetor.DB
{
	/// <summary>
	/// 書き込みクエリリストクラス
	/// コレクションで渡されるSQLクエリをすべて実行する
	/// </summary>
	public class WriteQueryList : BaseQuery
	{
		public WriteCommandCollection WriteCommands
		{
			get {
                return wrCommands;
			}
			set {
                wrCommands = value;
			}
		}

		// WriteCommandCollection オブジェクト への参照を保持するプロパティ
		private WriteCommandCollection wrCommands = null;

		/// <summary>
		/// constructer
		/// </summary>
		public WriteQueryList(  WriteCommandCollection wrCommands )
		{
			// The collection is held by reference, so the Result, TargetRecordCount and Exception
			// values that Write sets are visible to whoever built it.
			this.wrCommands = wrCommands;
		}

		/// <summary>
		/// WriteCommand コレクションの中に格納されているコマンドを実行する
		/// </summary>
		public void Write(){

			const string FUNC_NAME = "Write";
			log.Write( LogType.DEBUG, className,  FUNC_NAME+"\tstart" );

			OracleConnection cn = null;
			OracleTransaction tr = null;
			try{

				// コネクションを生成する
				Connection conn = new Connection();
				cn = conn.GetConnect();
				cn.Open();
				tr = cn.BeginTransaction();


				//WriteCommand コレクションの中に格納されているコマンドを頭から順に1つずつ取り出す。
				OracleCommand cmdP = null;
                // An empty collection runs nothing and commits an empty transaction.
                for( int i = 0; i < wrCommands.Count; i++ ){
					WriteCommand tmpCmd = wrCommands[i];
					cmdP = tmpCmd.Command;
					cmdP.Connection = cn;
					log.Write( LogType.INFO, className,  FUNC_NAME+"\t"+ this.GetCommandSQLText( cmdP ) );

					try{
                        // ExecuteNonQuery gives the affected row count, e.g. 3 for an UPDATE that
                        // matches three rows.
                        tmpCmd.TargetRecordCount =  cmdP.ExecuteNonQuery();
                        tmpCmd.Result = WriteCommand.ResultExecute.SUCCESS;
					}
					catch( Exception e )
					{
                        tmpCmd.Result = WriteCommand.ResultExecute.ERROR;
                        tmpCmd.Exception = e;
						// Rethrowing leaves later commands at NO_EXECUTE, and earlier ones keep
						// SUCCESS even though the rollback below undoes their changes.
						throw e;
					}


				}

                tr.Commit();
				log.Write( LogType.DEBUG, className,  FUNC_NAME+"\treturn" );
				return;

			}
			catch( Exception e){
				if ( null!=tr ) tr.Rollback();	//ロールバックを行う
				this.Error( e, FUNC_NAME );
				throw e;
			}
			finally
			{
				//コネクションを閉じる
				if ( null != cn ) 
				{
					cn.Close();
					cn.Dispose();
				}
			}
		}


		/// <summary>
		///	このクラスがもつ書き込みコマンドコレクションの中で最初にエラーとなっているWriteCommandを返却する
		/// </summary>
		/// <returns>最初にエラーとなっているWriteCommand</returns>
		public WriteCommand GetFirstErrorCommand()
		{
			
			const string FUNC_NAME = "GetFirstErrorCommand";
			log.Write( LogType.DEBUG, className,  FUNC_NAME+"\tstart" );

			try
			{
                for( int i = 0; i < wrCommands.Count; i++ )
				{
                    WriteCommand tmpCmd = wrCommands[ i ];
					// At most one command is marked ERROR, because the loop
					// stops on the first failure.
					if ( WriteCommand.ResultExecute.ERROR == tmpCmd.Result )
						return tmpCmd;
				}


				log.Write( LogType.DEBUG, className,  FUNC_NAME+"\treturn" );
				// Null means no command is marked ERROR, for example before Write has run or after
				// it succeeded.
				return null;
 
			}
			catch( Exception e )
			{
				log.Write( LogType.ERROR, className,  FUNC_NAME+"\t"+ e.Message );
				throw e;
			}


		}


		/// <summary>
		///	このクラスがもつ書き込みコマンドコレクションの書き込み結果をすべて取得する
		/// </summary>
		/// <returns>すべてのコマンドの書き込み結果</returns>
		public string GetAllResult()
		{
			
			const string FUNC_NAME = "GetAllResult";
			log.Write( LogType.DEBUG, className,  FUNC_NAME+"\tstart" );

			try
			{
				StringBuilder buf = new StringBuilder();

                for( int i = 0; i < wrCommands.Count; i++ )
				{
                    WriteCommand tmpCmd = wrCommands[ i ];
					// Each command adds an entry like "update t set a=1;Result[1]Target[3]<br>",
					// where Result is 1 for success, -1 for error and 0 for not run.
					buf.Append( tmpCmd.Command.CommandText + ";" );

					buf.Append( "Result[" +  tmpCmd.Result.ToString() + "]" );
					buf.Append( "Target[" + tmpCmd.TargetRecordCount.ToString() + "]" );

					// Only ERROR entries read Exception, which Write sets together with the ERROR
					// state.
					if ( tmpCmd.Result == WriteCommand.ResultExecute.ERROR )
						buf.Append( "Error[" +  tmpCmd.Exception.Message + "]" );

					buf.Append( "<br>" );

				}

				string ret = buf.ToString();
				
				
				log.Write( LogType.DEBUG, className,  FUNC_NAME+"\treturn" );
				return ret;
			}
			catch( Exception e )
			{
				log.Write( LogType.ERROR, className,  FUNC_NAME+"\t"+ e.Message );
				throw e;
			}
		}
	}
}

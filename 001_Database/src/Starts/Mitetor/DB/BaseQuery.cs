/*
 * Base for the query classes: it records the runtime class name, creates a DBLog, and gives every
 * subclass shared helpers. GetConnect builds a new Connection on each call, GetCommandSQLText
 * renders a command's text and parameters for the INFO log, and Error writes an exception's
 * message under the calling method's name. Each public method logs a DEBUG start and return line
 * and, on failure, logs through Error and then rethrows.
 */
using System;
using System.Text;
using Oracle.DataAccess.Client;
using Starts.Mitetor.Log;


namespace Starts.Mitetor.DB
{

	/// <summary>
	/// DBアクセス用基底クラス
	/// </summary>
	public class BaseQuery
	{
		/// <summary>親クラス名を保持するプロパティを生成する。</summary>
		protected string className = "";

		/// <summary>ログ処理を提供するクラスを保持する。</summary>
		protected DBLog log = null;

		/// <summary>
		/// constructer
		/// </summary>
		public BaseQuery()
		{
			// クラスから「親クラス名」を取得してプロパティに保存する
			System.Type baseType = this.GetType();
			// GetType gives the runtime type, so a SelectQuery instance logs as "SelectQuery", not
			// "BaseQuery".
			className = baseType.Name;

			// ログ処理を提供するクラスをインスタンス化
			log = new DBLog();
		}


		/// <summary>
		/// OracleConnection を取得
		/// </summary>
		/// <returns></returns>
		public OracleConnection GetConnect()
		{
			const string FUNC_NAME = "GetConnect";
			log.Write( LogType.DEBUG, className,  FUNC_NAME+"\tstart" );

			try
			{
				Connection conn = new Connection();
				// The connection comes back unopened; callers open and close it.
				OracleConnection target = conn.GetConnect();

				log.Write( LogType.DEBUG, className,  FUNC_NAME+"\treturn" );
				return target;
			}
			catch( Exception e )
			{
				this.Error( e, FUNC_NAME );
				throw e;
			}
		}


		/// <summary>
		/// OracleCommand.CommandTextプロパティにセットされているSQLテキストを取得
		/// </summary>
		/// <param name="cmd"></param>
		/// <returns></returns>
		public string GetCommandSQLText( OracleCommand cmd )
		{
			const string FUNC_NAME = "GetCommandSQLText";
			log.Write( LogType.DEBUG, className,  FUNC_NAME+"\tstart" );

			try
			{
				// The result looks like "select x from t where id=:id;params:[id(5)]", with one
				// bracket per parameter in collection order.
				StringBuilder buf = new StringBuilder(  cmd.CommandText.ToString()  );
				buf.Append(";params:");
				foreach ( OracleParameter param in cmd.Parameters )
				{
					string val;
					try
					{
						if ( param.Value == System.DBNull.Value )
							val = "<DBNULL>";
						else
							val = param.Value.ToString();
					}
					catch ( Exception e)
					{
						this.Error( e, FUNC_NAME );
						// A null Value makes ToString throw, so that parameter is shown as
						// <CAST_ERROR> and the rendering of the rest still completes.
						val = "<CAST_ERROR>";
					}

					buf.Append("["+ param.ParameterName +"("+ val  +")]");
				}


				log.Write( LogType.DEBUG, className,  FUNC_NAME+"\treturn" );
				return buf.ToString();
			}
			catch( Exception e )
			{
				this.Error( e, FUNC_NAME );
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

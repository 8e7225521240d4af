/*
 * Runs read-only commands against Oracle. GetScalar opens its own connection, runs ExecuteScalar,
 * logs the SQL and elapsed time, and closes and disposes the connection in a finally block; the
 * GetScalarInt and GetScalarString overloads call it and turn null or DBNull into a default. Fill
 * also creates a connection, but it passes the work to FillWithoutConnect, which runs an
 * OracleDataAdapter on whatever connection it is given, so a caller that holds a lock or
 * transaction can read on that same connection.
 */
using System;
using System.Data;
using Oracle.DataAccess.Client;
using Starts.Mitetor.Log;


namespace Starts.Mitetor.DB
{
	/// <summary>
	/// SELECT SQL実行クラス
	/// </summary>
	public class SelectQuery : BaseQuery
	{

		/// <summary>
		/// constructer
		/// </summary>
		public SelectQuery()
		{
		}

		/// <summary>
		/// コマンドを実行し、最初の行の最初の列の値を1つ取得する
		/// </summary>
		/// <param name="cmd"></param>
		/// <returns></returns>
		public int GetScalarInt( OracleCommand cmd )
		{
			const string FUNC_NAME = "GetScalarInt";
			log.Write( LogType.DEBUG, className, FUNC_NAME+"\tstart" );

			try
			{
				System.Object value = this.GetScalar( cmd );

				int ret;
				// An empty result (null) and a NULL column (DBNull) both give -1.
				if ( ( value == System.DBNull.Value ) || ( value==null ) )
				{
					ret = -1;
				}
				else
				{
					// The value is parsed from its text, so a NUMBER 42 returns 42, while "3.5" or
					// a value beyond Int32 range throws and is logged and rethrown.
					ret = int.Parse(  value.ToString()  );
				}
				return ret;
			}
			catch( Exception e )
			{
				this.Error( e, FUNC_NAME );
				throw e;
			}
		}


		/// <summary>
		/// コマンドを実行し、最初の行の最初の列の値を1つ取得する
		/// hiddenパラメー用にInt を NULL の時変更して返す
		/// </summary>
		/// <param name="cmd"></param>
		/// <param name="nullValue"></param>
		/// <returns></returns>
		public int GetScalarInt( OracleCommand cmd, int nullValue  )
		{
			const string FUNC_NAME = "GetScalarInt";
			log.Write( LogType.DEBUG, className, FUNC_NAME+"\tstart" );

			try
			{
				System.Object value = this.GetScalar( cmd );

				int ret;
				//値取得できなかった場合
				if ( ( value == System.DBNull.Value ) || ( value==null ) )
				{
					// The caller's nullValue replaces a missing or NULL result; otherwise parsing
					// works as in the one-argument overload.
					ret = nullValue;
				}
				else
				{
					ret = int.Parse(  value.ToString()  );
				}
				return ret;
			}
			catch( Exception e )
			{
				this.Error( e, FUNC_NAME );
				throw e;
			}
		}

		/// <summary>
		/// コマンドを実行し、最初の行の最初の列の値を1つ取得する
		/// </summary>
		/// <param name="cmd"></param>
		/// <returns></returns>
		public string GetScalarString(OracleCommand cmd)
		{

			const string FUNC_NAME = "GetScalarString";
			log.Write( LogType.DEBUG, className, FUNC_NAME+"\tstart" );

			try
			{
				System.Object value = this.GetScalar( cmd );

				string ret;
				if ( ( value == System.DBNull.Value ) || ( value==null ) )
				{
					// Missing and NULL results both become the empty string.
					ret = "";
				}
				else
				{
					ret = value.ToString();
				}


				return ret;
 
			}
			catch( Exception e )
			{
				this.Error( e, FUNC_NAME );
				throw e;
			}


		}


		/// <summary>
		/// コマンドを実行し、最初の行の最初の列の値を1つ取得する
		/// </summary>
		/// <param name="cmd"></param>
		/// <returns></returns>
		public System.Object GetScalar(OracleCommand cmd)
		{

			const string FUNC_NAME = "GetScalar";
			log.Write( LogType.DEBUG, className, FUNC_NAME+"\tstart" );

			OracleConnection con =null;
			try
			{
				Connection conn = new Connection();
				con = conn.GetConnect();
				cmd.Connection = con;
				// The SQL is logged before the connection is opened, so a failing Open still
				// leaves the statement in the log.
				log.Write( LogType.INFO, className,  FUNC_NAME+"\t"+ GetCommandSQLText( cmd ) );


				con.Open();
				DateTime st =  DateTime.Now;
				System.Object ret = cmd.ExecuteScalar();
				DateTime ed =  DateTime.Now;

				try
				{
					string time= (ed - st).TotalMilliseconds.ToString();
					// This inner try swallows any logging failure, so a timing message cannot turn
					// a completed query into an error.
					log.Write( LogType.INFO, className, FUNC_NAME+"\tGetScalar 実行時間["+ time +"]msec" );
				}
				catch{/*dummy*/}
				log.Write( LogType.DEBUG, className, FUNC_NAME+"\treturn" );
				return ret;
 
			}
			catch( Exception e )
			{
				this.Error( e, FUNC_NAME );
				throw e;
			}
			finally
			{
				// con stays null if GetConnect threw, so only a connection that was created gets
				// closed and disposed.
				if ( null != con ) 
				{
					con.Close();
					con.Dispose();
				}
			}
		}


		/// <summary>
		/// SQLクエリを実行し、結果のDataSetを返す
		/// </summary>
		/// <param name="cmd"></param>
		/// <returns></returns>
		public DataTable Fill(OracleCommand cmd)
		{
			const string FUNC_NAME = "Fill";
			log.Write( LogType.DEBUG, className,  FUNC_NAME+"\tstart" );

			OracleConnection con = null;
			try
			{
				Connection conn = new Connection();
				con = conn.GetConnect();

				DataTable ret = this.FillWithoutConnect( cmd, con );


				log.Write( LogType.DEBUG, className,  FUNC_NAME+"\treturn" );
				return ret;

			}
			catch( Exception e )
			{
				this.Error( e, FUNC_NAME );
				throw e;
			}
			finally
			{
				// con is never opened here; the adapter's Fill opens a closed connection and
				// closes it again, so Dispose alone is used.
				if ( null != con ) con.Dispose();
			}
		}


		/// <summary>
		/// SQLクエリを実行し、DataTableを返す
		/// コネクションを生成しないのでロック情報を取得するときなどに使えるメソッド
		/// </summary>
		/// <param name="cmd"></param>
		/// <returns>DataTable</returns>
		public DataTable FillWithoutConnect( OracleCommand cmd, OracleConnection con )
		{
			const string FUNC_NAME = "FillWithoutConnect";
			log.Write( LogType.DEBUG, className, FUNC_NAME+"\tstart" );

			try
			{
				// The command is bound to the caller's connection, and an already open connection
				// is left open by the adapter, so a lock or transaction on it stays in force.
				cmd.Connection = con;
				OracleDataAdapter  dataAdapter = new OracleDataAdapter( cmd );
				DataTable dt = new DataTable();

				log.Write( LogType.INFO, className,  FUNC_NAME+"\t"+ GetCommandSQLText( cmd ) );

				DateTime st =  DateTime.Now;
				dataAdapter.Fill( dt );
				DateTime ed =  DateTime.Now;

				try
				{
					string time= (ed - st).TotalMilliseconds.ToString();
					log.Write( LogType.INFO, className, FUNC_NAME+"\tFill 実行時間["+ time +"]msec" );
				}
				catch{/*dummy*/}
				log.Write( LogType.DEBUG, className, FUNC_NAME+"\treturn" );
				return dt;
			}
			catch( Exception e )
			{
				this.Error( e, FUNC_NAME );
				throw e;
			}
		}

	}
}

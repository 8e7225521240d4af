/*
 * Wraps one GBase database connection and the most recent transaction begun on it, so that callers
 * can run SQL through a single object. Call Open first. Every method that goes through
 * checkConnection then requires that open connection. Each BeginSQLTransaction overload stores its
 * transaction in latestTrans, and commands built or run here get that transaction attached
 * automatically. Commit, rollback or Close clear it again. Close rolls back any transaction still
 * tracked, then drops the connection, so Open must be called again before further use.
 */
using System;
using System.Data;

namespace obranex.gops.component.db
{
	public class SQLExecutor
	{
		string	uid			=	null;
		GBase.Data.GBaseClient.GBaseConnection	conn			=	null;
		/// <summary>
		/// The transaction that command-building and executing methods attach by default. Only the
		/// newest one is tracked; beginning another replaces it.
		/// </summary>
		GBase.Data.GBaseClient.GBaseTransaction latestTrans	=	null;
		string	connectionString	=	null;
		public SQLExecutor(string sUID)
		{
			this.uid	=	sUID;
			// Copied once at construction from the login user's shared setting; later changes
			// there are not seen unless ConnectionString is set.
			connectionString =Obranex.LORRELIX.Common.Methods.LoginUser.connectionString;
		}
		//Destructor
		~SQLExecutor(){}
		//ConnectionString是属性，可读可写
		public string ConnectionString
		{
			get{return connectionString;}
			set{connectionString=value;}
		}
		//GetConnection　获得GBaseConnection对象
		public GBase.Data.GBaseClient.GBaseConnection GetConnection()
		{
			return	conn;
		}
		//Open 根据连接字符串连接数据库，如果原先conn中已经打开数据库链接，先关闭此链接
		public bool Open()
		{
			if(conn	==	null)
				conn	=	new GBase.Data.GBaseClient.GBaseConnection();
			// An already open connection is closed first, so the new connection string takes
			// effect on reopen.
			if(conn.State == ConnectionState.Open)
			{
				conn.Close();
			}
			conn.ConnectionString = connectionString;
			try
			{
				conn.Open();
			}
			catch(GBase.Data.GBaseClient.GBaseException e)
			{
				// Discarding the failed object makes the next Open build a fresh connection.
				conn	=	null;
				throw	e;
			}
			return	true;
		}
		public void Close()
		{
			if(conn	!=	null)
			{
				//尚有未提交事务
				if(latestTrans	!=	null)
				{
					//尝试回滚事务
					try
					{
						latestTrans.Rollback();
					}
					catch(Exception e)
					{
						Console.Error.WriteLine(e);
					}
					finally
					{
						latestTrans	=	null;
					}
				}
				try
				{
					//关闭连接
					conn.Close();
				}
				catch(Exception e)
				{
					Console.Error.WriteLine(e.ToString());
				}
				finally
				{
					// Cleared even if Close failed, so later calls fail in checkConnection until
					// Open succeeds.
					conn	=	null;
				}
			}
		}
		private bool checkConnection()
		{
			// Both failure cases throw rather than returning false; callers otherwise get true.
			if(conn	==	null)
				throw	new	Exception("数据库连接对象为空！");
			if(conn.State != ConnectionState.Open)
				throw	new	Exception("未连接数据库！");
			return	true;
		}
		public void Dispose()
		{
			if(conn	!=	null)
				Close();
		}
		//函数　BeginSQLTransaction　开始事务处理。
		public GBase.Data.GBaseClient.GBaseTransaction BeginSQLTransaction()
		{
			if(!checkConnection())
				return	null;
			latestTrans	=	conn.BeginTransaction();
			return	latestTrans;
		}
		public GBase.Data.GBaseClient.GBaseTransaction BeginSQLTransaction(IsolationLevel iso)
		{
			if(!checkConnection())
				return	null;
			latestTrans	=	conn.BeginTransaction(iso);
			return	latestTrans;
		}
		public GBase.Data.GBaseClient.GBaseTransaction BeginSQLTransaction(string sTransactionName)
		{
			if(!checkConnection())
				return	null;
			latestTrans	=	conn.BeginTransaction();
			return	latestTrans;
		}
		public GBase.Data.GBaseClient.GBaseTransaction BeginSQLTransaction(IsolationLevel iso,string sTransactionName)
		{
			if(!checkConnection())
				return	null;
			latestTrans	=	conn.BeginTransaction(iso);
			return	latestTrans;
		}
		public	void CommitTransaction(GBase.Data.GBaseClient.GBaseTransaction	trans)
		{
			if(trans	==	null)
				throw	new	Exception("CommitTransaction－－GBaseTransaction为空！");
			trans.Commit();
			// Only clears tracking when the committed transaction is the current one; committing
			// an older transaction leaves latestTrans in place.
			if(trans	==	latestTrans)
				latestTrans	=	null;
		}
		public void RollbackTransaction(GBase.Data.GBaseClient.GBaseTransaction trans)
		{
			if(trans	==	null)
				throw	new	Exception("CommitTransaction－－GBaseTransaction为空！");
			trans.Rollback();
			if(trans	==	latestTrans)
				latestTrans	=	null;
		}
		//创建GBaseCommand
		public	GBase.Data.GBaseClient.GBaseCommand CreateSQLCommand()
		{
			if(!checkConnection())
				return	null;
			else
				return	conn.CreateCommand();
		}
		//创建SQLCommand
		public	GBase.Data.GBaseClient.GBaseCommand CreateSQLCommand(string	sSQL,string	sFuncID,GBase.Data.GBaseClient.GBaseParameter[]	spa)
		{
			GBase.Data.GBaseClient.GBaseCommand	cmd;
			// Whitespace-only SQL is rejected too, for example "   " trims to "" and throws before
			// the connection is checked.
			if(sSQL	==	null	||	"".Equals(sSQL.Trim()))
				throw	new	Exception("CreateSQLCommand－－要执行的SQL语句为空！");
			if(!checkConnection())
				return	null;
			cmd	=	conn.CreateCommand();
			if(latestTrans	!=	null)
				cmd.Transaction	=	latestTrans;
			cmd.CommandText	=	sSQL;
			if(spa	!=	null)
			{
				// Parameters are added in array order, so positional placeholders must match that
				// order.
				for(int i=0;i<spa.Length;i++)
				{
					cmd.Parameters.Add(spa[i]);
				}
			}
			return	cmd;
		}
		//执行查询，返回GBaseDataReader
		public GBase.Data.GBaseClient.GBaseDataReader ExecuteQuery(string sSQL,string sFuncID)
		{
			if(sSQL	==	null	||	"".Equals(sSQL.Trim()))
				throw	new	Exception("ExecuteQuery－－要执行的SQL语句为空！");
			if(!checkConnection())
				return	null;
			GBase.Data.GBaseClient.GBaseCommand	cmd	=	new	GBase.Data.GBaseClient.GBaseCommand(sSQL,conn);
			if(latestTrans	!=	null)
				cmd.Transaction	=	latestTrans;
			return	cmd.ExecuteReader();
		}
		//执行查询，返回GBaseDataReader
		public GBase.Data.GBaseClient.GBaseDataReader ExecuteQuery(string sSQL,GBase.Data.GBaseClient.GBaseParameter[] spa,string sFuncID)
		{
			if(sSQL	==	null	||	"".Equals(sSQL.Trim()))
				throw	new	Exception("ExecuteQuery－－要执行的SQL语句为空！");
			if(!checkConnection())
				return	null;
			GBase.Data.GBaseClient.GBaseCommand	cmd	=	CreateSQLCommand(sSQL,"MyFuncID",spa);
			GBase.Data.GBaseClient.GBaseDataReader	reader	=	cmd.ExecuteReader();
			// Once the reader is obtained, the caller's parameter objects are detached from this
			// command.
			cmd.Parameters.Clear();
			return	reader;
		}
		//执行查询，返回GBaseDataReader
		public GBase.Data.GBaseClient.GBaseDataReader ExecuteQueryCommand(GBase.Data.GBaseClient.GBaseCommand	cmd)
		{
			if(cmd	==	null)
				throw	new	Exception("ExecuteNonQuery－－GBaseCommand为空！");
			if(!checkConnection())
				return	null;
			// A transaction the caller already set on the command is kept; latestTrans is only a
			// default.
			if(latestTrans	!=	null	&&	cmd.Transaction	==	null)
				cmd.Transaction	=	latestTrans;
			return	cmd.ExecuteReader();
		}
		//执行命令，返回执行后所影响的记录数。
		public	int ExecuteNonQueryCommand(GBase.Data.GBaseClient.GBaseCommand	cmd)
		{
			if(cmd	==	null)
				throw	new	Exception("ExecuteNonQuery－－GBaseCommand为空！");
			if(!checkConnection())
				return	-1;
			if(latestTrans	!=	null	&&	cmd.Transaction	==	null)
				cmd.Transaction	=	latestTrans;
			return	cmd.ExecuteNonQuery();
		}
		//执行命令，返回执行后所影响的记录数。
		public	int ExecuteNonQuery(string sSQL,string sFuncID)
		{
			if(sSQL	==	null	||	"".Equals(sSQL.Trim()))
				throw	new	Exception("ExecuteNonQuery－－要执行的SQL语句为空！");
			GBase.Data.GBaseClient.GBaseCommand	cmd;
			// Uses conn directly without checkConnection, so a successful Open is a precondition
			// here.
			cmd	=	conn.CreateCommand();
			if(latestTrans	!=	null)
				cmd.Transaction	=	latestTrans;
			cmd.CommandText	=	sSQL;
			return	cmd.ExecuteNonQuery();
		}
		//执行命令，返回执行后所影响的记录数。
		public	int ExecuteNonQuery(GBase.Data.GBaseClient.GBaseCommand	cmd,string sSQL,string sFuncID)
		{
			if(sSQL	==	null	||	"".Equals(sSQL.Trim()))
				throw	new	Exception("ExecuteNonQuery－－要执行的SQL语句为空！");
			if(cmd	==	null)
				throw	new	Exception("ExecuteNonQuery－－GBaseCommand为空！");
			if(!checkConnection())
				return	-1;
			if(latestTrans	!=	null	&&	cmd.Transaction	==	null)
				cmd.Transaction	=	latestTrans;
			// Replaces any text already on the command but keeps its parameters and transaction.
			cmd.CommandText	=	sSQL;
			return cmd.ExecuteNonQuery();
		}
	}
}

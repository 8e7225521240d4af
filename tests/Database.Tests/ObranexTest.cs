/*
 * Tests two pieces of the his database layer. SQLExecutor is run against a MariaDB table,
 * t001_customer, which each test finds empty and leaves empty. LoginUser reads and writes
 * tz.config. The executor is opened in the constructor, and Dispose opens it again because some
 * tests close it or swap its connection string. The LoginUser tests edit the shared tz.config in
 * place, so each one saves its text first and writes it back in finally.
 */
using System;
using System.Configuration;
using System.IO;
using GBase.Data.GBaseClient;
using Obranex.LORRELIX.Common.Methods;
using obranex.gops.component.db;
using Xunit;

namespace Database.Tests
{
	/// <summary>
	/// SQLExecutor against MariaDB's his database (HisConnectString in App.config), on a table of its own.
	/// </summary>
	public class SQLExecutorTest : IDisposable
	{
		/// <summary>
		/// The connection string comes from App.config's HisConnectString.
		/// FailedOpenDropsTheConnection overwrites it and then puts it back.
		/// </summary>
		private readonly SQLExecutor se = new SQLExecutor( "t001" ) { ConnectionString = ConfigurationManager.AppSettings["HisConnectString"] };

		public SQLExecutorTest()
		{
			se.Open();
			se.ExecuteNonQuery( "CREATE TABLE IF NOT EXISTS t001_customer (id varchar(10) PRIMARY KEY, name varchar(40))", "t001" );
			se.ExecuteNonQuery( "DELETE FROM t001_customer", "t001" );
		}

		public void Dispose()
		{
			// Several tests end with the executor closed, so it is reopened before the cleanup
			// DELETE.
			se.Open();
			se.ExecuteNonQuery( "DELETE FROM t001_customer", "t001" );
			se.Close();
		}

		private string NameOf( string id )
		{
			// Returns null when no row matches. The rollback and close tests use this to show that
			// a row is gone.
			GBaseDataReader reader = se.ExecuteQuery( "SELECT name FROM t001_customer WHERE id = @id", new[] { new GBaseParameter( "id", id ) }, "t001" );
			string name = reader.Read() ? reader.GetString( 0 ) : null;
			reader.Close();
			return name;
		}

		[Fact]
		public void QueriesAndWritesInTransactions()
		{
			// The command built by CreateSQLCommand and the plain ExecuteNonQuery run in the same
			// transaction and are committed together.
			GBaseTransaction tran = se.BeginSQLTransaction();
			GBaseCommand insert = se.CreateSQLCommand( "INSERT INTO t001_customer (id, name) VALUES (@id, @name)", "t001",
				new[] { new GBaseParameter( "id", "C1" ), new GBaseParameter( "name", "王芳" ) } );
			Assert.Equal( 1, se.ExecuteNonQueryCommand( insert ) );
			Assert.Equal( 1, se.ExecuteNonQuery( "UPDATE t001_customer SET name = '王芳芳' WHERE id = 'C1'", "t001" ) );
			se.CommitTransaction( tran );

			GBaseDataReader reader = se.ExecuteQuery( "SELECT id, name FROM t001_customer", "t001" );
			Assert.True( reader.HasRows );
			Assert.True( reader.Read() );
			Assert.Equal( "王芳芳", reader.GetString( 1 ) );
			reader.Close();

			tran = se.BeginSQLTransaction();
			se.ExecuteNonQuery( "INSERT INTO t001_customer (id, name) VALUES ('C2', 'x')", "t001" );
			// The uncommitted C2 is visible here because NameOf reads through the same executor,
			// inside the open transaction.
			Assert.Equal( "x", NameOf( "C2" ) );
			se.RollbackTransaction( tran );
			Assert.Null( NameOf( "C2" ) );
		}

		[Fact]
		public void CloseRollsBackATransactionLeftOpen()
		{
			se.BeginSQLTransaction();
			se.ExecuteNonQuery( "INSERT INTO t001_customer (id, name) VALUES ('C3', 'y')", "t001" );

			// Closing with a transaction still open discards C3, and it also leaves GetConnection
			// returning null.
			se.Close();

			Assert.Null( se.GetConnection() );
			se.Open();
			Assert.Null( NameOf( "C3" ) );
		}

		[Fact]
		public void CommandsAndCloseWorkAfterTheTransactionEnds()
		{
			var error = new StringWriter();
			TextWriter saved = Console.Error;
			// Console.Error is captured so the test can assert that committing, closing, reopening
			// and rolling back write nothing there.
			Console.SetError( error );
			try
			{
				se.CommitTransaction( se.BeginSQLTransaction() );
				Assert.Equal( 1, se.ExecuteNonQuery( "INSERT INTO t001_customer (id, name) VALUES ('C4', 'z')", "t001" ) );
				se.Close();
				se.Open();
				se.RollbackTransaction( se.BeginSQLTransaction() );
				se.Close();
			}
			finally
			{
				Console.SetError( saved );
			}

			Assert.Equal( "", error.ToString() );
			se.Open();
			Assert.Equal( "z", NameOf( "C4" ) );
		}

		[Fact]
		public void FailedOpenDropsTheConnection()
		{
			se.Close();
			se.ConnectionString = "Server=localhost;Database=his;User ID=his;Password=wrong";

			// A wrong password makes Open throw GBaseException and leaves no connection behind.
			// CreateSQLCommand then fails with a plain Exception and its own message.
			Assert.Throws<GBaseException>( () => se.Open() );

			Assert.Null( se.GetConnection() );
			Exception e = Assert.Throws<Exception>( () => se.CreateSQLCommand() );
			Assert.Equal( "数据库连接对象为空！", e.Message );
			// The string is restored because Dispose opens the executor again with whatever string
			// is set.
			se.ConnectionString = ConfigurationManager.AppSettings["HisConnectString"];
		}

		[Fact]
		public void BlankSqlIsRefused()
		{
			// Blank or whitespace SQL and a null transaction are each rejected with a plain
			// Exception.
			Assert.Throws<Exception>( () => se.CreateSQLCommand( "  ", "t001", null ) );
			Assert.Throws<Exception>( () => se.ExecuteQuery( "", "t001" ) );
			Assert.Throws<Exception>( () => se.CommitTransaction( null ) );
		}
	}

	/// <summary>
	/// LoginUser on the tz.config that ships in 001_Database/dbconfig (copied beside the output folder).
	/// </summary>
	public class LoginUserTest
	{
		[Fact]
		public void ReadsAndSavesTzConfig()
		{
			string saved = File.ReadAllText( LoginUser.configName );
			try
			{
				LoginUser.InitLoginInfo();

				Assert.True( LoginUser.initialSucceeded );
				Assert.Equal( "his", LoginUser.initialCatalog );
				// InitLoginInfo builds the connection string from dataSource, which is the same
				// value as serverIP, with port 5459 and database his.
				Assert.Equal( LoginUser.dataSource, LoginUser.serverIP );
				Assert.Contains( "Server=" + LoginUser.dataSource, LoginUser.connectionString );
				Assert.Contains( "Port=5459", LoginUser.connectionString );
				Assert.Contains( "Database=his", LoginUser.connectionString );

				LoginUser.SaveConfig( "productSort", "3" );
				Assert.Equal( "3", LoginUser.LoadXml( LoginUser.configName, "productSort" ) );
				// A key that is not in the file reads back as "" rather than throwing.
				Assert.Equal( "", LoginUser.LoadXml( LoginUser.configName, "no such key" ) );
			}
			finally
			{
				File.WriteAllText( LoginUser.configName, saved );
			}
		}

		[Fact]
		public void AccountComesFromTzConfig()
		{
			string saved = File.ReadAllText( LoginUser.configName );
			try
			{
				LoginUser.InitLoginInfo();
				Assert.Contains( "User ID=root", LoginUser.connectionString );

				// The account is taken again from the file on each InitLoginInfo, so the rebuilt
				// string shows the saved user.
				LoginUser.SaveConfig( "User ID", "clinic" );
				LoginUser.InitLoginInfo();
				Assert.Contains( "User ID=clinic", LoginUser.connectionString );
			}
			finally
			{
				File.WriteAllText( LoginUser.configName, saved );
			}
		}

		[Fact]
		public void UnreadableFileGivesEmptyValue()
		{
			// A missing file also gives "", not an exception.
			Assert.Equal( "", LoginUser.LoadXml( LoginUser.configName + ".missing", "Data Source" ) );
		}
	}
}

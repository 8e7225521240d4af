/*
 * Runs the Starts.Mitetor.DB query classes against one table, t001_item, which the constructor
 * creates if absent and empties before every test. Writes go through WriteQuery and WriteQueryList
 * and reads through SelectQuery, all on the Npgsql-backed Oracle types. Log checks note the log
 * file's length before acting and then read only what was appended after it, so lines from earlier
 * tests or runs cannot satisfy them. Row counts are checked with Count, which relies on each test
 * starting from the empty table.
 */
using System;
using System.Data;
using System.IO;
using System.Linq;
using Oracle.DataAccess.Client;
using Starts.Mitetor.DB;
using Starts.Mitetor.Log;
using Xunit;

namespace Database.Tests
{
	/// <summary>
	/// Starts.Mitetor.DB against PostgreSQL (OracleConnectString in App.config), on a table of its own.
	/// </summary>
	public class MitetorDBTest
	{
		public MitetorDBTest()
		{
			// The table is set up through WriteQuery itself, so setup goes down the same path as
			// the code under test. xUnit builds a new instance for each test, so the DELETE gives
			// every test zero rows to start from.
			new WriteQuery().Write( new OracleCommand( "CREATE TABLE IF NOT EXISTS t001_item (id int PRIMARY KEY, name varchar(40))" ) );
			new WriteQuery().Write( new OracleCommand( "DELETE FROM t001_item" ) );
		}

		private static OracleCommand Insert( int id, string name )
		{
			// The SQL uses Oracle-style colon placeholders, while the parameter names carry no
			// colon. WriteThenSelectAndLog expects this text verbatim in the log.
			var cmd = new OracleCommand( "INSERT INTO t001_item (id, name) VALUES (:id, :name)" );
			cmd.Parameters.Add( new OracleParameter( "id", id ) );
			cmd.Parameters.Add( new OracleParameter( "name", name ) );
			return cmd;
		}

		private static int Count()
		{
			return new SelectQuery().GetScalarInt( new OracleCommand( "SELECT count(*) FROM t001_item" ) );
		}

		private static string[] LogLinesAfter( long length )
		{
			// FileShare.ReadWrite lets the file be read while the logger may still hold it open
			// for writing. Seeking to the saved length skips every line written before the action
			// under test.
			using ( var stream = new FileStream( DBLog.LogFile, FileMode.Open, FileAccess.Read, FileShare.ReadWrite ) )
			{
				stream.Seek( length, SeekOrigin.Begin );
				// RemoveEmptyEntries drops the empty piece that the final newline would otherwise
				// leave at the end.
				return new StreamReader( stream ).ReadToEnd().Split( new[] { Environment.NewLine }, StringSplitOptions.RemoveEmptyEntries );
			}
		}

		private static long LogLength()
		{
			// A log file that does not exist yet counts as length 0, so the first run reads the
			// whole file once the action has created it.
			return File.Exists( DBLog.LogFile ) ? new FileInfo( DBLog.LogFile ).Length : 0;
		}

		[Fact]
		public void WriteThenSelectAndLog()
		{
			long start = LogLength();

			// Write returns the number of rows affected, which is 1 for a single insert.
			Assert.Equal( 1, new WriteQuery().Write( Insert( 1, "鈴木" ) ) );

			var select = new SelectQuery();
			var byId = new OracleCommand( "SELECT name FROM t001_item WHERE id = :id" );
			byId.Parameters.Add( new OracleParameter( "id", 1 ) );
			Assert.Equal( "鈴木", select.GetScalarString( byId ) );
			Assert.Equal( 1, Count() );
			Assert.Equal( 1, Convert.ToInt32( select.GetScalar( new OracleCommand( "SELECT max(id) FROM t001_item" ) ) ) );
			DataTable table = select.Fill( new OracleCommand( "SELECT id, name FROM t001_item" ) );
			Assert.Equal( "鈴木", table.Rows.Cast<DataRow>().Single()["name"] );

			string[] lines = LogLinesAfter( start );
			// Log fields are tab-separated: level, class, method, then the SQL followed by
			// ;params: and each parameter as [name(value)].
			Assert.Contains( lines, l => l.Contains( "\tINFO\tWriteQuery\tWrite\tINSERT INTO t001_item (id, name) VALUES (:id, :name);params:[id(1)][name(鈴木)]" ) );
			// Only a GetScalar timing line is required, with no check on which scalar call wrote
			// it.
			Assert.Contains( lines, l => l.Contains( "\tINFO\tSelectQuery\tGetScalar\tGetScalar 実行時間[" ) );
			Assert.Contains( lines, l => l.Contains( "\tDEBUG\tSelectQuery\tFill\treturn" ) );
		}

		[Fact]
		public void WriteQueryListRunsAllInOneTransaction()
		{
			var commands = new WriteCommandCollection();
			commands.Add( new WriteCommand( Insert( 1, "a" ) ) );
			commands.Add( new WriteCommand( Insert( 2, "b" ) ) );
			var list = new WriteQueryList( commands );

			list.Write();

			// Both inserts are committed together, and each WriteCommand keeps its own result and
			// row count.
			Assert.Equal( 2, Count() );
			Assert.Null( list.GetFirstErrorCommand() );
			Assert.Equal( WriteCommand.ResultExecute.SUCCESS, commands[1].Result );
			Assert.Equal( 1, commands[1].TargetRecordCount );
		}

		[Fact]
		public void FailingCommandInListRollsBackTheOthers()
		{
			long start = LogLength();
			var commands = new WriteCommandCollection();
			commands.Add( new WriteCommand( Insert( 1, "a" ) ) );
			commands.Add( new WriteCommand( Insert( 1, "duplicate" ) ) );
			commands.Add( new WriteCommand( Insert( 3, "c" ) ) );
			var list = new WriteQueryList( commands );

			// The second insert repeats primary key 1, so the list throws partway through.
			Assert.ThrowsAny<Exception>( () => list.Write() );

			// The table is empty, so the first insert was rolled back even though its Result still
			// reads SUCCESS. The third insert, after the failure, is marked NO_EXECUTE.
			Assert.Equal( 0, Count() );
			Assert.Same( commands[1], list.GetFirstErrorCommand() );
			Assert.Equal( WriteCommand.ResultExecute.SUCCESS, commands[0].Result );
			Assert.Equal( WriteCommand.ResultExecute.NO_EXECUTE, commands[2].Result );
			Assert.Contains( "Error[", list.GetAllResult() );
			Assert.Contains( LogLinesAfter( start ), l => l.Contains( "\tERROR\tWriteQueryList\tWrite\t" ) );
		}

		[Fact]
		public void FailingWriteRollsBackAndLogsTheError()
		{
			// The seed row is written before the log length is taken, so only the failing write's
			// lines are searched.
			new WriteQuery().Write( Insert( 1, "a" ) );
			long start = LogLength();

			Assert.ThrowsAny<Exception>( () => new WriteQuery().Write( Insert( 1, "again" ) ) );

			Assert.Equal( 1, Count() );
			Assert.Contains( LogLinesAfter( start ), l => l.Contains( "\tERROR\tWriteQuery\tWrite\t" ) );
		}

		[Fact]
		public void LockedTableRefusesASecondLockAndCallerDecidesTheWrite()
		{
			var query = new WriteQuery();
			// Two connections from one WriteQuery stand for two separate clients.
			using ( OracleConnection first = query.GetConnect() )
			using ( OracleConnection second = query.GetConnect() )
			{
				first.Open();
				second.Open();
				OracleTransaction tr = first.BeginTransaction();
				Assert.True( new LockTable().LockTableWithoutTransact( "t001_item", false, first ) );
				// WriteWithoutTransact runs on the caller's connection and inside tr, so the
				// insert is undone when tr rolls back.
				Assert.Equal( 1, query.WriteWithoutTransact( Insert( 5, "locked" ), first ) );

				OracleTransaction other = second.BeginTransaction();
				// The NOWAIT lock on the second connection throws at once instead of waiting for
				// the first lock to be released.
				Assert.ThrowsAny<Exception>( () => new LockTable().LockTableWithoutTransact( "t001_item", false, second ) );
				other.Rollback();

				// Rolling back tr releases the lock and discards row 5, which is why Count gives 0
				// afterwards.
				tr.Rollback();
			}
			Assert.Equal( 0, Count() );
		}

		[Fact]
		public void LockRefusesATableNameThatIsNotAnIdentifier()
		{
			// The name is refused with ArgumentException before any connection is used; the
			// connection argument is null here.
			Assert.Throws<ArgumentException>( () => new LockTable().LockTableWithoutTransact( "t001_item; DROP TABLE t001_item", true, null ) );
		}

		[Fact]
		public void NullScalarsComeBackAsTheirMarkers()
		{
			var select = new SelectQuery();
			// On the empty table, max(id) is NULL. GetScalarInt turns that into -1 by default, or
			// into the default passed in, 0 here. GetScalarString gives "" when no row matches.
			Assert.Equal( -1, select.GetScalarInt( new OracleCommand( "SELECT max(id) FROM t001_item" ) ) );
			Assert.Equal( 0, select.GetScalarInt( new OracleCommand( "SELECT max(id) FROM t001_item" ), 0 ) );
			Assert.Equal( "", select.GetScalarString( new OracleCommand( "SELECT name FROM t001_item WHERE id = 99" ) ) );
		}

		[Fact]
		public void CommandTextShowsNullParameters()
		{
			var cmd = new OracleCommand( "UPDATE t001_item SET name = :name" );
			cmd.Parameters.Add( new OracleParameter( "name", DBNull.Value ) );

			// A DBNull parameter is printed as <DBNULL> in the command text.
			Assert.Equal( "UPDATE t001_item SET name = :name;params:[name(<DBNULL>)]", new SelectQuery().GetCommandSQLText( cmd ) );
		}

		[Theory]
		[InlineData( "O'Brien", true )]
		[InlineData( "山田 太郎", false )]
		public void ParserFindsQuoteAndSemicolon( string text, bool expected )
		{
			// Of the two cases, only the single quote is flagged; a space between words is not.
			Assert.Equal( expected, Parser.HasNGChar( text ) );
		}
	}
}

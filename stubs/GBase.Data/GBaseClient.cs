// Stand-in for the GBase ADO.NET client (GBase.Data.GBaseClient), which can't be had here.
// Only the members that Obranex's SQLExecutor and LoginUser call; each one hands on to MariaDB
// through MySqlConnector, and the server's errors come back as GBaseException. As in the GBase
// client, a command runs in the connection's transaction whatever its Transaction property says
// (MySqlConnector's IgnoreCommandTransaction).
using System;
using System.Data;
using MySqlConnector;

namespace GBase.Data.GBaseClient
{
	public class GBaseException : Exception
	{
		public GBaseException( MySqlException inner ) : base( inner.Message, inner ) { }

		internal static T Run<T>( Func<T> action )
		{
			try { return action(); }
			catch ( MySqlException e ) { throw new GBaseException( e ); }
		}
	}

	public class GBaseConnectionStringBuilder
	{
		private readonly MySqlConnectionStringBuilder inner = new MySqlConnectionStringBuilder();

		public string Server { get { return inner.Server; } set { inner.Server = value; } }
		public string Database { get { return inner.Database; } set { inner.Database = value; } }
		public uint Port { get { return inner.Port; } set { inner.Port = value; } }
		public string UserID { get { return inner.UserID; } set { inner.UserID = value; } }
		public string Password { get { return inner.Password; } set { inner.Password = value; } }
		public string CharacterSet { get { return inner.CharacterSet; } set { inner.CharacterSet = value; } }
		public bool Pooling { get { return inner.Pooling; } set { inner.Pooling = value; } }
		public uint MaximumPoolSize { get { return inner.MaximumPoolSize; } set { inner.MaximumPoolSize = value; } }

		public override string ToString() { return inner.ConnectionString; }
	}

	public class GBaseConnection
	{
		internal readonly MySqlConnection Inner = new MySqlConnection();

		public string ConnectionString
		{
			get { return Inner.ConnectionString; }
			set { Inner.ConnectionString = new MySqlConnectionStringBuilder( value ) { IgnoreCommandTransaction = true }.ConnectionString; }
		}

		public ConnectionState State { get { return Inner.State; } }

		public void Open() { GBaseException.Run( () => { Inner.Open(); return 0; } ); }

		/// <summary>
		/// Close is not passed through GBaseException.Run, so a MySqlException raised here reaches
		/// the caller unchanged, and the GBase client itself never throws MySqlConnector's
		/// exception type.
		/// </summary>
		public void Close() { Inner.Close(); }

		public GBaseTransaction BeginTransaction()
		{
			return new GBaseTransaction( GBaseException.Run( () => Inner.BeginTransaction() ) );
		}

		public GBaseTransaction BeginTransaction( IsolationLevel iso )
		{
			return new GBaseTransaction( GBaseException.Run( () => Inner.BeginTransaction( iso ) ) );
		}

		public GBaseCommand CreateCommand() { return new GBaseCommand( null, this ); }
	}

	public class GBaseTransaction
	{
		internal readonly MySqlTransaction Inner;

		internal GBaseTransaction( MySqlTransaction inner ) { Inner = inner; }

		public void Commit() { GBaseException.Run( () => { Inner.Commit(); return 0; } ); }

		public void Rollback() { GBaseException.Run( () => { Inner.Rollback(); return 0; } ); }
	}

	public class GBaseParameter
	{
		internal readonly MySqlParameter Inner;

		public GBaseParameter( string parameterName, object value ) { Inner = new MySqlParameter( parameterName, value ); }
	}

	public class GBaseParameterCollection
	{
		private readonly MySqlParameterCollection inner;

		internal GBaseParameterCollection( MySqlParameterCollection inner ) { this.inner = inner; }

		public void Add( GBaseParameter parameter ) { inner.Add( parameter.Inner ); }

		public void Clear() { inner.Clear(); }
	}

	public class GBaseCommand
	{
		private readonly MySqlCommand inner;
		private GBaseTransaction transaction;

		public GBaseCommand( string commandText, GBaseConnection connection )
		{
			inner = new MySqlCommand( commandText, connection.Inner );
			Parameters = new GBaseParameterCollection( inner.Parameters );
		}

		public string CommandText
		{
			get { return inner.CommandText; }
			set { inner.CommandText = value; }
		}

		public GBaseTransaction Transaction
		{
			get { return transaction; }
			set { transaction = value; inner.Transaction = value == null ? null : value.Inner; }
		}

		public GBaseParameterCollection Parameters { get; private set; }

		public int ExecuteNonQuery() { return GBaseException.Run( () => inner.ExecuteNonQuery() ); }

		public GBaseDataReader ExecuteReader() { return new GBaseDataReader( GBaseException.Run( () => inner.ExecuteReader() ) ); }
	}

	public class GBaseDataReader
	{
		private readonly MySqlDataReader inner;

		internal GBaseDataReader( MySqlDataReader inner ) { this.inner = inner; }

		public bool HasRows { get { return inner.HasRows; } }

		/// <summary>
		/// In this stub, Read, GetString and Close are not wrapped in GBaseException.Run, so a
		/// server error while reading arrives as MySqlConnector's MySqlException. The GBase client
		/// would not throw that type, so catch blocks written for GBaseException do not see these
		/// errors here.
		/// </summary>
		public bool Read() { return inner.Read(); }

		public string GetString( int i ) { return inner.GetString( i ); }

		public void Close() { inner.Close(); }
	}
}

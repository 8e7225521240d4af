// Stand-in for Oracle's ODP.NET client (Oracle.DataAccess.Client), which can't be had here.
// Only the members that Starts.Mitetor.DB calls; each one hands on to PostgreSQL through Npgsql,
// which takes the statements those classes send (LOCK TABLE ... IN EXCLUSIVE MODE NOWAIT,
// :name parameters). The connection string is Npgsql's.
using System.Collections;
using System.Data;
using Npgsql;

namespace Oracle.DataAccess.Client
{
	public sealed class OracleConnection : System.IDisposable
	{
		internal readonly NpgsqlConnection Inner;

		public OracleConnection( string connectionString )
		{
			Inner = new NpgsqlConnection( connectionString );
		}

		public void Open() { Inner.Open(); }

		public void Close() { Inner.Close(); }

		public void Dispose() { Inner.Dispose(); }

		public OracleTransaction BeginTransaction()
		{
			return new OracleTransaction( Inner.BeginTransaction() );
		}
	}

	/// <summary>
	/// Unlike ODP.NET's OracleTransaction, which derives from DbTransaction and so is IDisposable,
	/// this class has no Dispose, so it cannot be the subject of a using block.
	/// </summary>
	public sealed class OracleTransaction
	{
		private readonly NpgsqlTransaction inner;

		internal OracleTransaction( NpgsqlTransaction inner ) { this.inner = inner; }

		public void Commit() { inner.Commit(); }

		public void Rollback() { inner.Rollback(); }
	}

	public sealed class OracleCommand
	{
		internal readonly NpgsqlCommand Inner = new NpgsqlCommand();
		private OracleConnection connection;

		/// <summary>
		/// Npgsql matches parameters to the :name placeholders by name. ODP.NET's OracleCommand
		/// binds by position unless BindByName is set to true.
		/// </summary>
		public OracleCommand() { Parameters = new OracleParameterCollection( Inner.Parameters ); }

		public OracleCommand( string commandText ) : this() { CommandText = commandText; }

		public string CommandText
		{
			get { return Inner.CommandText; }
			set { Inner.CommandText = value; }
		}

		public OracleConnection Connection
		{
			get { return connection; }
			set { connection = value; Inner.Connection = value == null ? null : value.Inner; }
		}

		public OracleParameterCollection Parameters { get; private set; }

		public int ExecuteNonQuery() { return Inner.ExecuteNonQuery(); }

		public object ExecuteScalar() { return Inner.ExecuteScalar(); }
	}

	public sealed class OracleParameter
	{
		internal readonly NpgsqlParameter Inner;

		public OracleParameter( string parameterName, object value )
		{
			Inner = new NpgsqlParameter( parameterName.TrimStart( ':' ), value );
		}

		public string ParameterName { get { return Inner.ParameterName; } }

		public object Value { get { return Inner.Value; } }
	}

	public sealed class OracleParameterCollection : IEnumerable
	{
		private readonly NpgsqlParameterCollection inner;
		private readonly ArrayList items = new ArrayList();

		internal OracleParameterCollection( NpgsqlParameterCollection inner ) { this.inner = inner; }

		public OracleParameter Add( OracleParameter parameter )
		{
			inner.Add( parameter.Inner );
			items.Add( parameter );
			return parameter;
		}

		public IEnumerator GetEnumerator() { return items.GetEnumerator(); }
	}

	public sealed class OracleDataAdapter
	{
		private readonly NpgsqlDataAdapter inner;

		public OracleDataAdapter( OracleCommand selectCommand )
		{
			inner = new NpgsqlDataAdapter( selectCommand.Inner );
		}

		public int Fill( DataTable dataTable ) { return inner.Fill( dataTable ); }
	}
}

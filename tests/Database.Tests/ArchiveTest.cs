using System;
using System.Collections;
using System.IO;
using System.Reflection;
using DB;
using DBTree;
using Xunit;

namespace Database.Tests
{
	/// <summary>
	/// The recorder-archive readers (internal classes, reached by reflection) on tiny archives in a
	/// temporary folder: three days, one folder a day, one record a minute from midnight, and
	/// record k of a folder holding the value k.
	/// </summary>
	public class ArchiveTest : IDisposable
	{
		private static readonly DateTime Day1 = new DateTime( 2026, 1, 1 ), Day2 = Day1.AddDays( 1 ), Day3 = Day1.AddDays( 2 );
		private readonly string root = Path.Combine( Path.GetTempPath(), Path.GetRandomFileName() );

		public void Dispose()
		{
			Directory.Delete( root, true );
		}

		private static object Call( object reader, string name, object[] args, params Type[] types )
		{
			return reader.GetType().GetMethod( name, types ).Invoke( reader, args );
		}

		private static object Reader( string type )
		{
			return Activator.CreateInstance( typeof( Pen_Class ).Assembly.GetType( type ), true );
		}

		private static readonly Type[] SearchTypes = { typeof( Pen_Class ), typeof( DateTime ), typeof( DateTime ), typeof( double ), typeof( double ), typeof( byte ), typeof( bool ), typeof( PenData ).MakeByRefType() };

		/// <summary>Search on channel value v between start and finish (MinValue: no bound); the time found, or null.</summary>
		private static DateTime? Search( object reader, Pen_Class pen, DateTime start, DateTime finish, double v, bool next = false )
		{
			object[] args = { pen, start, finish, v, v, (byte)0, next, null };
			return (bool)Call( reader, "Search", args, SearchTypes ) ? ((PenData)args[7]).DT : (DateTime?)null;
		}

		/// <summary>
		/// Format 69: in each day's folder fast_dat.rmt and slow_dat.rmt, a 1024-byte title, then pages of
		/// 512 bytes with 8 records of 61 bytes and the sum of their bytes in bytes 509-511; a record holds
		/// channel 1 as a big-endian float at 0 and its stamp (hour, minute, second, year-2000, month, day) at 55.
		/// </summary>
		private object Archive69( int count, out Pen_Class pen )
		{
			foreach ( DateTime day in new[] { Day1, Day2, Day3 } )
			{
				var file = new byte[1024 + ( count + 7 ) / 8 * 512];
				for ( int k = 0; k < count; k++ )
				{
					int at = 1024 + k / 8 * 512 + k % 8 * 61;
					byte[] value = BitConverter.GetBytes( (float)k );
					Array.Reverse( value );
					value.CopyTo( file, at );
					DateTime t = day.AddMinutes( k );
					new[] { (byte)t.Hour, (byte)t.Minute, (byte)t.Second, (byte)( t.Year - 2000 ), (byte)t.Month, (byte)t.Day }.CopyTo( file, at + 55 );
				}
				for ( int page = 1024; page < file.Length; page += 512 )
				{
					int sum = 0;
					for ( int i = 0; i < 8 * 61; i++ ) sum += file[page + i];
					new[] { (byte)sum, (byte)( sum >> 8 ), (byte)( sum >> 16 ) }.CopyTo( file, page + 509 );
				}
				string folder = Path.Combine( root, "arh", "DB", day.ToString( "yyyyMMdd" ) );
				Directory.CreateDirectory( folder );
				File.WriteAllBytes( Path.Combine( folder, "fast_dat.rmt" ), file );
				File.WriteAllBytes( Path.Combine( folder, "slow_dat.rmt" ), file );
			}
			object reader = Reader( "DB_RMT69.arhRMT69" );
			var device = (Device_Variables)Call( reader, "AddArhive", new object[] { root + @"\arh" }, typeof( string ) );
			pen = (Pen_Class)device.Pen[0];
			return reader;
		}

		/// <summary>
		/// Format 59: in each day's folder T1.pen, records of 15 bytes: stamp (year-2000, month, day, hour,
		/// minute, second), the value as a float at 6, the error code at 14.
		/// </summary>
		private object Archive59( int count, out Pen_Class pen )
		{
			var folders = new ArrayList();
			foreach ( DateTime day in new[] { Day1, Day2, Day3 } )
			{
				var file = new byte[count * 15];
				for ( int k = 0; k < count; k++ )
				{
					DateTime t = day.AddMinutes( k );
					new[] { (byte)( t.Year - 2000 ), (byte)t.Month, (byte)t.Day, (byte)t.Hour, (byte)t.Minute, (byte)t.Second }.CopyTo( file, k * 15 );
					BitConverter.GetBytes( (float)k ).CopyTo( file, k * 15 + 6 );
				}
				string folder = Path.Combine( root, "DB", day.ToString( "yyyyMMdd" ) );
				Directory.CreateDirectory( folder );
				File.WriteAllBytes( Path.Combine( folder, "T1.pen" ), file );
				folders.Add( folder );
			}
			object reader = Reader( "DB_RMT59.arhRMT59" );
			reader.GetType().GetField( "Name" ).SetValue( reader, Path.Combine( root, "DB" ) );
			reader.GetType().GetField( "arD", BindingFlags.NonPublic | BindingFlags.Instance ).SetValue( reader, folders.ToArray( typeof( string ) ) );
			pen = new Device_Variables( "" ).AddPen( "T1" );
			Assert.True( (bool)Call( reader, "SetInfo", new object[] { pen }, typeof( Pen_Class ) ) );
			return reader;
		}

		/// <summary>SetIndex on a pen, an event or a relay; its folder and record offset afterwards.</summary>
		private static string Position( object reader, object item, DateTime time, int type )
		{
			Assert.True( (bool)Call( reader, "SetIndex", new[] { item, time, type }, item.GetType(), typeof( DateTime ), typeof( int ) ) );
			Func<string, object> field = name => item.GetType().GetField( name, BindingFlags.NonPublic | BindingFlags.Instance ).GetValue( item );
			return field( "iD" ) + " " + field( "iR" );
		}

		[Fact]
		public void Archive69PositionsOnTheRightRecord()
		{
			object reader = Archive69( 24, out Pen_Class pen );

			// Nearest earlier, in the third folder: record 5 of the first page.
			Assert.Equal( "2 " + ( 1024 + 5 * 61 ), Position( reader, pen, Day3.AddMinutes( 5 ), -1 ) );
			Assert.Equal( "2 " + ( 1024 + 5 * 61 ), Position( reader, pen.ParentDevice.Event[0], Day3.AddMinutes( 5 ), -1 ) );
			Assert.Equal( "2 " + ( 1024 + 5 * 61 ), Position( reader, pen.ParentDevice.Relay[0], Day3.AddMinutes( 5 ), -1 ) );
			// Nearest later, exactly on the first record of the third page.
			Assert.Equal( "2 " + ( 1024 + 2 * 512 ), Position( reader, pen, Day3.AddMinutes( 16 ), 1 ) );
		}

		[Fact]
		public void Archive69SearchKeepsToTheInterval()
		{
			object reader = Archive69( 24, out Pen_Class pen );

			// The only 10 of the first day lies after the finish time; the start time lies between two folders.
			Assert.Null( Search( reader, pen, DateTime.MinValue, Day1.AddMinutes( 5 ), 10 ) );
			Assert.Equal( Day2.AddMinutes( 3 ), Search( reader, pen, Day1.AddHours( 12 ), DateTime.MinValue, 3 ) );
			// 23 is the newest record of each file; the next hit is in the folder's other file, then in the next folder.
			Assert.Equal( Day1.AddMinutes( 23 ), Search( reader, pen, DateTime.MinValue, DateTime.MinValue, 23 ) );
			Assert.Equal( Day1.AddMinutes( 23 ), Search( reader, pen, DateTime.MinValue, DateTime.MinValue, 23, true ) );
			Assert.Equal( Day2.AddMinutes( 23 ), Search( reader, pen, DateTime.MinValue, DateTime.MinValue, 23, true ) );
		}

		[Fact]
		public void Archive59SearchKeepsToTheInterval()
		{
			object reader = Archive59( 10, out Pen_Class pen );

			Assert.Equal( Day2.AddMinutes( 3 ), Search( reader, pen, Day1.AddHours( 12 ), DateTime.MinValue, 3 ) );
			Assert.Null( Search( reader, pen, DateTime.MinValue, Day1.AddMinutes( 5 ), 8 ) );
		}
	}
}

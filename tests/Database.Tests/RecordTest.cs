/*
 * Checks the serialized shape of several record types by writing each with DataContractSerializer
 * and reading it back. RoundTrip returns the read-back copy and hands out the written XML, so
 * tests can compare element names that differ from the C# type and member names.
 */
using System;
using System.IO;
using System.Runtime.Serialization;
using System.Xml.Linq;
using Xunit;

namespace Database.Tests
{
	public class RecordTest
	{
		private static T RoundTrip<T>( T record, out XElement xml )
		{
			var serializer = new DataContractSerializer( typeof( T ) );
			using ( var stream = new MemoryStream() )
			{
				serializer.WriteObject( stream, record );
				stream.Position = 0;
				// The stream is rewound twice: once to parse the written XML, then again so the
				// same bytes can be deserialized.
				xml = XElement.Load( stream );
				stream.Position = 0;
				return (T)serializer.ReadObject( stream );
			}
		}

		[Fact]
		public void RecordTravelsUnderItsWireName()
		{
			var record = new AlarmCaseRecord { UserId = "u1", UserName = "张三", Age = 7, JudgmentDate = new DateTime( 2026, 3, 4 ) };

			AlarmCaseRecord back = RoundTrip( record, out XElement xml );

			// With no namespace set on the contract, DataContractSerializer derives one from the
			// CLR namespace, so a record declared in namespace db is written under this URI.
			XNamespace db = "http://schemas.datacontract.org/2004/07/db";
			Assert.Equal( db + "sj_etbj_jbzl", xml.Name );
			Assert.Equal( "张三", (string)xml.Element( db + "sycmr" ) );
			Assert.Equal( "张三", back.UserName );
			Assert.Equal( 7, back.Age );
			Assert.Equal( new DateTime( 2026, 3, 4 ), back.JudgmentDate );
		}

		[Fact]
		public void ClassInTwoFilesCarriesTheMembersOfBoth()
		{
			var item = new MenuItem { MenuId = "m1", Url = "a.aspx", IsVisible = true, ApplicationName = "his" };

			MenuItem back = RoundTrip( item, out XElement xml );

			Assert.Equal( "MenuItem", xml.Name.LocalName );
			Assert.Equal( "m1", back.MenuId );
			Assert.Equal( "a.aspx", back.Url );
			Assert.True( back.IsVisible );
			Assert.Equal( "his", back.ApplicationName );
		}

		[Fact]
		public void RenamedSecondClassKeepsItsWireName()
		{
			RoundTrip( new AdminRegion2(), out XElement second );

			// The second class is written under the root name AdminRegion, not AdminRegion2.
			Assert.Equal( "AdminRegion", second.Name.LocalName );
		}

		[Fact]
		public void ChatEntryCarriesBothNames()
		{
			// The XML is discarded; only the read-back values of both name fields are checked.
			ChatLogEntry back = RoundTrip( new ChatLogEntry { clientaddmc = "王芳", toclientaddmc = "李四" }, out _ );

			Assert.Equal( "王芳", back.clientaddmc );
			Assert.Equal( "李四", back.toclientaddmc );
		}

		[Fact]
		public void LogRecordSerializesWithItsBase()
		{
			var log = new LogServiceItem { LogId = "L1", OperatorName = "李四" };

			LogServiceItem back = RoundTrip( log, out XElement xml );

			Assert.Equal( "LogServiceItem", xml.Name.LocalName );
			Assert.Equal( "L1", back.LogId );
			Assert.Equal( "李四", back.OperatorName );
		}

		[Fact]
		public void SummaryKeepsTheCentsOfTheInsuranceFundAmount()
		{
			var serializer = new DataContractSerializer( typeof( ReportSummary2 ) );
			// The input XML is in the Database namespace and writes the amount as 24.50.
			string xml = "<ReportSummary2 xmlns=\"http://schemas.datacontract.org/2004/07/Database\"><InsuranceFundAmount>24.50</InsuranceFundAmount></ReportSummary2>";

			var back = (ReportSummary2)serializer.ReadObject( new MemoryStream( System.Text.Encoding.UTF8.GetBytes( xml ) ) );

			// Decimal equality compares values, so this confirms 24.5 was read but not that the
			// trailing zero's scale was kept.
			Assert.Equal( 24.50m, back.InsuranceFundAmount );
		}
	}
}

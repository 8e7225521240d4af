/*
 * Static helpers for screening text used in SQL: HasNGChar flags any character from NGCHAR_LIST,
 * and the ToString methods flatten every value of a DataTable or DataSet into one string for
 * comparison.
 */
using System;
using System.Data;
using System.Text;
using System.Text.RegularExpressions;

namespace Starts.Mitetor.DB
{
	/// <summary>
	/// パーサ
	/// </summary>
	public class Parser
	{
		/// <summary>
		/// SQL文に含めてはならない文字
		/// </summary>
		public const string NGCHAR_LIST = "';";

		/// <summary>
		/// ユーザに通知するメッセージ（SQLに使用できない文字が含まれている）
		/// </summary>
		public const string MESSAGE_HAS_NGCHAR = "SQL文に使用できない文字が含まれています。";

		/// <summary>
		/// コンストラクタ
		/// </summary>
		public Parser()
		{
		}

		/// <summary>
		/// 指定した文字列にSQL文に使用できない文字が含まれているかどうか
		/// </summary>
		/// <param name="targetString">チェックしたい対象の文字列</param>
		/// <returns>（true:NGCHAR_LIST に含まれる文字列が文字列に含まれている、false:文字列に含まれない）</returns>
		public static bool HasNGChar( string targetString )
		{
			// The constant is wrapped in a character class, so a single quote or semicolon
			// anywhere gives true; "O'Neil" matches and "ONeil" does not.
			Regex regex = new Regex( "[" + NGCHAR_LIST + "]" );
			return regex.IsMatch( targetString );
		}

		/// <summary>
		/// 指定されたDataSetのすべてのTable内の値を文字列で取得する
		/// SQL文のインジェクションの比較をする際に使用する
		/// </summary>
		/// <param name="targetDs">アクセスしたいDataSet</param>
		/// <returns>DataSet内に含まれる値</returns>
		public static string ToStringDataSetValues( DataSet targetDs )
		{
			StringBuilder buf = new StringBuilder("");
			// Tables are appended in collection order with no separator between them.
			for( int i = 0; i < targetDs.Tables.Count; i++ ) buf.Append( ToStringDataTableValues( targetDs.Tables[i]) );
			return buf.ToString();
		}

		/// <summary>
		/// 指定されたテーブル内の値を文字列で取得する
		/// SQL文のインジェクションの比較をする際に使用する
		/// </summary>
		/// <param name="targetTbl">アクセスしたいテーブル</param>
		/// <returns>テーブルに含まれる値</returns>
		public static string ToStringDataTableValues( DataTable targetTbl )
		{
			StringBuilder buf = new StringBuilder("");
			// Values are read column by column, so a 2x2 table [[a,b],[c,d]] yields "acbd".
			for( int i = 0; i < targetTbl.Columns.Count; i++ )
			{
				for( int j = 0; j < targetTbl.Rows.Count; j++ )
				{
					DataRow dr = targetTbl.Rows[j];
					// Only the next line depends on this test, so a DateTime cell appends its
					// yyyyMMddHHmmss text and then its default ToString text as well.
					if ( dr[i].GetType() == typeof( System.DateTime ) )
						buf.Append( ((System.DateTime)dr[i]).ToString("yyyyMMddHHmmss") );
					buf.Append( dr[i].ToString() );
				}
			}
			return buf.ToString();
		}
	}
}

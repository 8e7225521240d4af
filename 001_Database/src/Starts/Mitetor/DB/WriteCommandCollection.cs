using System;
using System.Collections;
using Starts.Mitetor.Log;


namespace Starts.Mitetor.DB
{
	/// <summary>
	/// 書き込みコマンドコレクションクラス
	/// 複数のSQLクエリを格納し、順次実行する。
	/// WriteQueryList クラスとして使用する
	/// </summary>
	public class WriteCommandCollection
	{
		/// <summary>クラス名を保持するプロパティを生成する</summary>
		private string className = "";


		/// <summary>コマンド配列を保持するプロパティ</summary>
        private ArrayList commands = null;


		private DBLog log = null;


		/// <summary>
		/// constructer
		/// </summary>
		public WriteCommandCollection()
		{
			// クラスから「自クラス名」を取得してプロパティに保存する
			System.Type baseType = this.GetType();
			className = baseType.Name;

			commands = new ArrayList();

			// ログ処理を提供するクラスをインスタンス化
			log = new DBLog();
		}


        /// <summary>
        /// インデクサ
        /// WriteCommand 配列へのアクセスを提供する。
        /// </summary>
        public WriteCommand this[ int i ]
		{
            get{
                // The ArrayList is untyped, so a non-WriteCommand stored through the setter fails
                // here with InvalidCastException.
                return (WriteCommand)commands[i];
                }
            set{
				commands[i] = value;
                }
		}


        /// <summary>
        /// WriteCommand 配列にコマンドを追加する
        /// </summary>
        /// <param name="cmd"> 追加するコマンド</param>
        /// <returns>追加された配列の位置</returns>
        public int Add(  WriteCommand cmd ){
			// Order of addition is execution order in WriteQueryList.Write.
			return commands.Add( cmd );
		}


        /// <summary>
        /// WriteCommand 配列の数
        /// </summary>
        public int Count {
			get {
				// Count is read on each loop pass by WriteQueryList, so items added during
				// execution would be run too.
				return  commands.Count;
			}
		}

	}
}

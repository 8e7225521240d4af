using System;
using Oracle.DataAccess.Client;

namespace Starts.Mitetor.DB
{
    /// <summary>
    /// 書き込み処理のコマンド構造体
    /// 複数コマンドを一度に実行させたいときに使用
    /// （WriteCommandCollection 内で使用）
    /// </summary>
    public class WriteCommand
    {
        /// <summary>
        /// 書き込みコマンドオブジェクトへのアクセスインタフェースを提供する
        /// </summary>
        public OracleCommand Command
		{
			get {return cmd;}
			set {cmd = value;}
		}
		
		// OracleCommand オブジェクトへの参照を保持するプロパティ
        private OracleCommand cmd;


        /// <summary>
        /// コマンドが返却すべき結果状態の定数
        /// </summary>
        public struct ResultExecute
        {
            /// <summary>実行していない状態</summary>
            public const int NO_EXECUTE = 0;

            /// <summary>成功</summary>
            public const int SUCCESS = 1;

            /// <summary>エラー</summary>
            public const int ERROR = -1;
        }


        /// <summary>
        /// 処理の結果状態を提供するプロパティ
        /// </summary>
        public int Result
		{
			// Holds one of the ResultExecute values: 0 before execution, 1 on success, -1 on
			// error.
			get {
				return result;
			}
			set {
				result = value;
			}
		}
		
		// 処理の結果状態を保持するプロパティ
        private int result = ResultExecute.NO_EXECUTE;


        /// <summary>
        /// 処理対象となった件数
        /// </summary>
        public int TargetRecordCount
		{
			get {
                // Rows affected as reported by ExecuteNonQuery; it stays 0 for commands that never
                // ran.
                return targetRecordCount;
			}
			set {
                targetRecordCount = value;
			}
		}
		
		// 処理対象となった件数 を保持するプロパティ
        private int targetRecordCount = 0;


        /// <summary>
        /// 発生した Exception オブジェクトを保持するプロパティ
        /// </summary>
        public Exception Exception
		{
			get {
				// Set only when this command failed; null otherwise.
				return exception;
			}
			set {
				exception = value;
			}
		}
		
		// 発生した Exception オブジェクトを保持するプロパティ
        private Exception exception = null;

        /// <summary>
        /// Constructer
        /// </summary>
        public WriteCommand( OracleCommand cmd)
        {
            // The command's connection is left unset here and assigned when the list is executed.
            this.cmd = cmd;
        }

    }
}

/*
 * Console walkthrough of SQLExecutor inside one transaction. It opens the executor and begins a
 * transaction. Next it runs a plain query and a parameterized query, printing each row. Then it
 * runs an unparameterized and a parameterized UPDATE and reports the affected-row count of each.
 * Any exception rolls the transaction back; otherwise it commits, and the executor is closed
 * either way.
 */
using System;
using System.Text;
using GBase.Data.GBaseClient;
using Obranex.LORRELIX.Common.Methods;
using obranex.gops.component.exception;

namespace obranex.gops.component.db
{
    internal class UseSQLExecutor
    {
        private static void Main(String[] args)
        {

            SQLExecutor se = new SQLExecutor("MyUserID");

            // Declared outside the try so the catch can reach it; it stays null if Open or
            // BeginSQLTransaction throws, and rollback is skipped in that case.
            GBaseTransaction tran = null;

            try
            {
                se.Open();

                tran = se.BeginSQLTransaction();


                // Select Data
                Console.WriteLine("ExecuteQuery");

                GBaseDataReader reader = se.ExecuteQuery("SELECT * FROM Northwind.dbo.Customers", "MyFuncID");


                if (reader.HasRows)
                {
                    while (reader.Read())
                    {
                        // Only the first two columns of each row are printed, tab-separated.
                        for (int j = 0; j < 2; j++)
                        {
                            Console.Write(reader.GetString(j) + "\t");
                        }

                        Console.WriteLine();
                    }
                }

                // The reader is closed before the variable is reused for the next query, so the
                // first reader is not left open.
                reader.Close();


                // Conditional Select Data
                Console.WriteLine("----------------------------------------------");

                GBaseParameter[] param = new GBaseParameter[3];

                param[0] = new GBaseParameter("id", "CHOPS");
                param[1] = new GBaseParameter("name", "Yang Wang");
                param[2] = new GBaseParameter("sex", "male");


                GBaseCommand conditionalCMD = se.CreateSQLCommand("SELECT * FROM Northwind.dbo.Customers WHERE CustomerID = @id AND ContactName=@name", "MyFuncID", param);

                reader = conditionalCMD.ExecuteReader();

                if (reader.HasRows)
                {
                    while (reader.Read())
                    {
                        for (int j = 0; j < 2; j++)
                        {
                            Console.Write(reader.GetString(j) + "\t");
                        }

                        Console.WriteLine();
                    }
                }


                reader.Close();


                // Update no-condition data
                Console.WriteLine("----------------------------------------------");

                // The WHERE value names a CustomerID marked as not existing, so the expected count
                // is 0 and the "no data updated" message prints.
                int NoCondUpdateResult = se.ExecuteNonQuery("UPDATE Northwind.dbo.Customers SET ContactName = 'Maria Anders--NEW' WHERE CustomerID = 'ALFKI--NOT Exist'", "MyFuncID");


                // A positive count prints that the update succeeded, zero that nothing was
                // updated, and a negative value that the update failed.
                if (NoCondUpdateResult > 0)
                {
                    Console.WriteLine("更新数据成功！");
                }
                else if (NoCondUpdateResult == 0)
                {
                    Console.WriteLine("未更新数据！");
                }
                else
                {
                    Console.WriteLine("更新数据失败！");
                }



                // Conditional update data
                Console.WriteLine("----------------------------------------------");

                GBaseParameter[] CondUpdateParam = new GBaseParameter[2];

                CondUpdateParam[0] = new GBaseParameter("ID", "ALFKI");
                CondUpdateParam[1] = new GBaseParameter("NAME", "Maria Anders--NEW1");


                GBaseCommand CondUpdateCMD = se.CreateSQLCommand("UPDATE Northwind.dbo.Customers SET ContactName = @NAME WHERE CustomerID=@ID", "MyFuncID", CondUpdateParam);

                // Its int result goes through the same three branches as the unconditional update
                // above.
                int CondUpdateResult = se.ExecuteNonQueryCommand(CondUpdateCMD);

                if (CondUpdateResult > 0)
                {
                    Console.WriteLine("更新数据成功！");
                }
                else if (CondUpdateResult == 0)
                {
                    Console.WriteLine("未更新数据！");
                }
                else
                {
                    Console.WriteLine("更新数据失败！");
                }


                //commit  transaction
                se.CommitTransaction(tran);

            }
            catch (Exception e)
            {

                //rollback  transaction
                if (tran != null)
                {
                    // Any exception after the transaction began, including one from the reads,
                    // lands here before the commit, so commit is never reached and the transaction
                    // is rolled back instead.
                    se.RollbackTransaction(tran);
                }

                Console.Error.WriteLine(e.ToString());
            }
            finally
            {
                // Runs on success and on failure alike, after the commit or the rollback.
                se.Close();
            }


            // Waits for Enter so the console output stays visible.
            Console.ReadLine();
        }
    }
}

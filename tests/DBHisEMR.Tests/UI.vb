Imports System.Reflection
Imports DB.Base.Data.Svc

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a person would: controls are reached by their names, modal dialogs
''' are handled from Application.Idle while their own loop runs, and the database is read back.
''' </summary>
Friend Module UI
    ''' <summary>A control or component of a form, by the name the designer gave it.</summary>
    Function Ctl(Of T)(ByVal owner As Object, ByVal name As String) As T
        Return CType(owner.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(owner), T)
    End Function

    ''' <summary>Raises a control's event through its protected OnXxx method.</summary>
    Sub Raise(ByVal target As Object, ByVal onMethod As String, ByVal e As EventArgs)
        target.GetType().GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    Sub Click(ByVal owner As Object, ByVal name As String)
        Ctl(Of ToolStripItem)(owner, name).PerformClick()
    End Sub

    Private mFailure As Exception

    ''' <summary>
    ''' Runs action once on the next shown form that matches, from the modal loop showing it. A failure
    ''' closes that form and is thrown again by Check.
    ''' </summary>
    Sub OnForm(ByVal match As Func(Of Form, Boolean), ByVal action As Action(Of Form))
        Dim handler As EventHandler = Nothing
        handler = Sub(sender, e)
                      Dim f As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible AndAlso match(x))
                      If f Is Nothing Then Exit Sub
                      RemoveHandler Application.Idle, handler
                      Try
                          action(f)
                      Catch ex As Exception
                          mFailure = ex
                          f.Close()
                      End Try
                  End Sub
        AddHandler Application.Idle, handler
    End Sub

    Sub OnDialog(Of TForm As Form)(ByVal action As Action(Of TForm))
        OnForm(Function(f) TypeOf f Is TForm, Sub(f) action(CType(f, TForm)))
    End Sub

    ''' <summary>Answers the next message box.</summary>
    Sub OnMessageBox(ByVal answer As DialogResult)
        OnForm(Function(f) f.GetType().Name = "MessageBoxForm", Sub(f) f.DialogResult = answer)
    End Sub

    Sub Check()
        Dim ex As Exception = mFailure
        mFailure = Nothing
        If ex IsNot Nothing Then Throw New Exception("dialog: " & ex.Message, ex)
    End Sub

    Private Function Command(ByVal sql As String, ByVal values() As Object) As Common.DbCommand
        Dim cmd As Common.DbCommand = gDataOper.DB_Connection.CreateCommand()
        cmd.CommandText = sql
        For i As Integer = 0 To values.Length - 1
            Dim p As Common.DbParameter = cmd.CreateParameter()
            p.ParameterName = "@p" & i
            p.Value = values(i)
            cmd.Parameters.Add(p)
        Next
        Return cmd
    End Function

    ''' <summary>Rows of a query whose values go in as @p0, @p1 ...</summary>
    Function Rows(ByVal sql As String, ByVal ParamArray values() As Object) As DataRowCollection
        Dim ds As New DataSet
        gDataOper.GetDBDataAdapter(Command(sql, values)).Fill(ds)
        Return ds.Tables(0).Rows
    End Function

    Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
        Dim cmd As Common.DbCommand = Command(sql, values)
        cmd.Connection.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            cmd.Connection.Close()
        End Try
    End Sub
End Module

' Wraps the first table of a DataSet as a forward-only cursor and copies rows into DBOperBase
' objects by matching column names to public settable properties. GetInstanceFromDataSet must run
' first: it stores the DataSet, takes an enumerator over its rows and moves onto the first row.
' MoveFirst, MoveNext and MoveAt then advance CurRow while tracking EOF and a 1-based AbsPosition.
' The single-argument indexers and the fill methods read CurRow, while the two-argument indexers
' read any row by 0-based index without moving the cursor. Only the DataSet and KeyFields are data
' members, so after deserialization the cursor must be rebuilt through GetInstanceFromDataSet.
Imports System.ComponentModel
Imports System.Reflection
Imports System.Runtime.Serialization

<DataContract(Namespace:="http://datasvc.example/DB.Base.Data", Name:="DataResultSet")> _
Public Class DataResultSet
    Implements IEnumerable(Of DataRow)
    <DataMember()> Private mInnerDataSet As DataSet
    ''' <summary>
    ''' Shared by the move methods and replaced only in GetInstanceFromDataSet.
    ''' </summary>
    Private DataEnumerator As IEnumerator(Of DataRow)

    ''' <summary>
    ''' Not cleared when MoveNext reaches the end, so at EOF the indexers still read the final row;
    ''' Nothing before any row is reached.
    ''' </summary>
    Private CurRow As DataRow
    ''' <summary>
    ''' FillColObj overwrites it with the dictionary's KeyFields; it names the columns whose values
    ''' form each item's key.
    ''' </summary>
    <DataMember()> Public KeyFields() As String
    ''' <summary>
    ''' Set True only by GetInstanceFromDataSet; the move methods do not change it.
    ''' </summary>
    Private mBOF As Boolean
    Private mEOF As Boolean
    ''' <summary>
    ''' 1-based: 1 on the first row, unchanged when MoveNext reaches EOF.
    ''' </summary>
    Private mAbsPosition As Integer
    Private mErrDes As String

    Public ReadOnly Property InnerDataSet() As DataSet
        Get
            Return mInnerDataSet
        End Get
    End Property

    Public ReadOnly Property BOF() As Boolean
        Get
            Return mBOF
        End Get
    End Property

    Public ReadOnly Property EOF() As Boolean
        Get
            Return mEOF
        End Get
    End Property

    Public ReadOnly Property AbsPosition() As Integer
        Get
            Return mAbsPosition
        End Get
    End Property

    ''' <summary>
    ''' 0 when there is no DataSet or no table, since the exception is swallowed.
    ''' </summary>
    Public ReadOnly Property RowCount() As Integer
        Get
            Try
                Return InnerDataSet.Tables(0).Rows.Count
            Catch ex As Exception
                Return 0
            End Try
        End Get
    End Property

    Public ReadOnly Property ColCount() As Integer
        Get
            Try
                Return InnerDataSet.Tables(0).Columns.Count
            Catch ex As Exception
                Return 0
            End Try
        End Get
    End Property

    Public ReadOnly Property ErrDes() As String
        Get
            Return mErrDes
        End Get
    End Property

    ''' <summary>
    ''' With an empty table, EOF ends True and AbsPosition 0; a Nothing DataSet or one with no
    ''' tables makes GetEnumerator throw, so the call returns False with ErrDes set.
    ''' </summary>
    Public Function GetInstanceFromDataSet(ByVal ds As DataSet) As Boolean
        Try
            mInnerDataSet = ds
            DataEnumerator = GetEnumerator()
            mBOF = True
            MoveFirst()

            Return True
        Catch ex As Exception
            mErrDes = ex.Message

            Return False
        End Try
    End Function

    ''' <summary>
    ''' AbsPosition ends at 1 on the first row, or at 0 with EOF True for an empty table.
    ''' </summary>
    Public Sub MoveFirst()
        DataEnumerator.Reset()
        mAbsPosition = 0
        MoveNext()
    End Sub

    ''' <summary>
    ''' Example with 3 rows: after MoveFirst, successive calls give AbsPosition 2 and 3, and then
    ''' EOF becomes True with AbsPosition still 3.
    ''' </summary>
    Public Sub MoveNext()
        If DataEnumerator.MoveNext Then
            CurRow = DataEnumerator.Current
            mAbsPosition += 1
            mEOF = False
        Else
            mEOF = True
        End If
    End Sub

    ''' <summary>
    ''' idx counts the moves after the first row, so MoveAt(0) lands on row 1 and MoveAt(2) on row
    ''' 3. An idx equal to RowCount passes the check and ends at EOF; a negative idx stays on the
    ''' first row. Each call walks again from the start.
    ''' </summary>
    Public Function MoveAt(ByVal idx As Integer) As Boolean
        Try
            If idx > RowCount Then
                mErrDes = "行数越界"

                Return False
            End If
            MoveFirst()
            For i As Integer = 0 To idx - 1
                Me.MoveNext()
            Next

            Return True
        Catch ex As Exception
            mErrDes = ex.Message

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads the current row; DBNull comes back unchanged, and errors return Nothing with ErrDes
    ''' set.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal columnIndex As Integer) As Object
        Get
            Try
                Return CurRow(columnIndex)
            Catch ex As Exception
                mErrDes = ex.Message

                Return Nothing
            End Try
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal columnName As String) As Object
        Get
            Try
                Return CurRow(columnName)
            Catch ex As Exception
                mErrDes = ex.Message

                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' 当前行按列名取值, 同 Item(columnName)
    ''' </summary>
    Public ReadOnly Property ItemByNameEx(ByVal columnName As String) As Object
        Get
            Return Item(columnName)
        End Get
    End Property

    Public ReadOnly Property Fields(ByVal columnName As String) As Object
        Get
            Return Item(columnName)
        End Get
    End Property

    ''' <summary>
    ''' Reads by 0-based row index straight from the table, ignoring the cursor and leaving it where
    ''' it is.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal rowIndex As Integer, ByVal columnIndex As Integer) As Object
        Get
            Try
                Return InnerDataSet.Tables(0).Rows(rowIndex)(columnIndex)
            Catch ex As Exception
                mErrDes = ex.Message

                Return Nothing
            End Try
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal rowIndex As Integer, ByVal columnName As String) As Object
        Get
            Try
                Return InnerDataSet.Tables(0).Rows(rowIndex)(columnName)
            Catch ex As Exception
                mErrDes = ex.Message

                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Fills from the current row, not the first; an empty table returns True and leaves the object
    ''' untouched. IsDBInput is True during the fill, and the Finally resets it even on error.
    ''' Collections go to FillColObj, which also needs the object to be a DBOperBase.
    ''' </summary>
    Public Function FillObject(ByVal ObjDbOper As DBOperBase) As Boolean
        Dim blnRes As Boolean = False
        '//Don't call movenext even BOF=true 
        If RowCount = 0 Then Return True

        Try
            ObjDbOper.IsDBInput = True
            If TypeOf ObjDbOper Is IDataOperCollection Then
                blnRes = FillColObj(ObjDbOper)
            Else
                blnRes = FillSingleObj(ObjDbOper)
            End If
            ObjDbOper.IsDBInput = False

            Return blnRes
        Catch ex As Exception
            mErrDes = ex.Message

            Return False
        Finally
            ObjDbOper.IsDBInput = False
        End Try
    End Function

    ''' <summary>
    ''' Sets each public instance property that has a public setter and a column of the same name
    ''' (DataColumnCollection.Contains ignores case) from CurRow, converting the value to the
    ''' property type. Whatever the outcome, a DBOperBase target is backed up, has its status reset
    ''' and gets IsNew False in the Finally.
    ''' </summary>
    Public Function FillSingleObj(ByVal ObjDbOper) As Boolean
        Dim objVal
        Dim objProp As PropertyInfo
        Dim objMethod As MethodInfo
        Dim typ As Type = ObjDbOper.GetType
        Dim props() As PropertyInfo
        props = typ.GetProperties(BindingFlags.Instance Or BindingFlags.Public)

        Try
            If TypeOf ObjDbOper Is DBOperBase Then
                CType(ObjDbOper, DBOperBase).IsDBInput = True
            End If

            For Each objProp In props
                objVal = Nothing
                If InnerDataSet.Tables(0).Columns.Contains(objProp.Name) Then
                    objMethod = objProp.GetSetMethod
                    If Not objMethod Is Nothing Then
                        ' DBNull becomes a type default: "" for String, Nothing for Byte arrays, 0
                        ' for Decimal and Double, the default instance for DateTime, Boolean,
                        ' Int16 and Byte, and an Integer 0 for any other type.
                        If IsDBNull(CurRow(objProp.Name)) Then
                            Select Case objProp.PropertyType.FullName
                                Case "System.String"
                                    objVal = ""
                                Case "System.Byte[]"
                                    objVal = Nothing
                                Case "System.Decimal"
                                    objVal = Convert.ToDecimal(0)
                                Case "System.Double"
                                    objVal = Convert.ToDouble(0)
                                Case "System.DateTime", "System.Boolean", "System.Int16", "System.Byte"
                                    objVal = Activator.CreateInstance(objProp.PropertyType)
                                Case Else
                                    objVal = 0
                            End Select
                        Else
                            Select Case objProp.PropertyType.FullName
                                Case "System.String"
                                    ' A DateTime column read into a String property is formatted
                                    ' with c_LongDateFormat rather than the default ToString.
                                    If CurRow(objProp.Name).GetType.FullName = "System.DateTime" Then
                                        Dim dtVal As DateTime
                                        dtVal = Convert.ToDateTime(CurRow(objProp.Name))
                                        '//Avoid Date Intersection
                                        objVal = dtVal.ToString(c_LongDateFormat)
                                    Else
                                        objVal = CurRow(objProp.Name).ToString
                                    End If

                                Case "System.Int16"
                                    objVal = Convert.ToInt16(CurRow(objProp.Name))
                                Case "System.Int32"
                                    objVal = Convert.ToInt32(CurRow(objProp.Name))
                                Case "System.Int64"
                                    objVal = Convert.ToInt64(CurRow(objProp.Name))
                                Case "System.Single"
                                    objVal = Convert.ToSingle(CurRow(objProp.Name))
                                Case "System.Double"
                                    objVal = Convert.ToDouble(CurRow(objProp.Name))
                                Case "System.Decimal"
                                    objVal = Convert.ToDecimal(CurRow(objProp.Name))
                                Case "System.Boolean"
                                    objVal = Convert.ToBoolean(CurRow(objProp.Name))
                                Case Else
                                    objVal = CurRow(objProp.Name)
                            End Select
                        End If

                        ' A value that does not fit the property type throws here, and the Catch
                        ' reports the property name and the value.
                        objMethod.Invoke(ObjDbOper, New Object() {objVal})
                    End If
                End If
            Next

            Return True
        Catch ex As Exception
            If Not objProp Is Nothing AndAlso Not objVal Is Nothing Then
                mErrDes = ex.Message & ":PropertyName=" & objProp.Name & ":Value=" & objVal.ToString
            Else
                If Not objProp Is Nothing Then
                    mErrDes = ex.Message & ":PropertyName=" & objProp.Name & ":Value=nothing"
                Else
                    mErrDes = ex.Message
                End If
            End If

            Return False
        Finally
            If TypeOf ObjDbOper Is DBOperBase Then
                CType(ObjDbOper, DBOperBase).Backup()
                CType(ObjDbOper, DBOperBase).ResetStatus()
                CType(ObjDbOper, DBOperBase).IsNew = False
            End If
        End Try
    End Function

    ''' <summary>
    ''' Clears the collection and walks from the current row to EOF. For each row it creates an
    ''' ItemType instance (which needs a parameterless constructor), makes this object its Parent,
    ''' adds it and then fills it; the first item that fails stops the fill with False. An object
    ''' that is neither a list nor a dictionary reads no rows but is still reset and marked not new.
    ''' </summary>
    Private Function FillColObj(ByVal ObjDbOper As DBOperBase) As Boolean
        If TypeOf ObjDbOper Is DBOperListBase Then
            Dim objList As DBOperListBase
            objList = CType(ObjDbOper, DBOperListBase)
            objList.Items.Clear()
            objList.ResetStatus()

            Do Until Me.EOF
                Dim objInst As DBOperBase = CType(Activator.CreateInstance(objList.ItemType), DBOperBase)
                objInst.Parent = ObjDbOper
                objList.Items.Add(objInst)
                If Not FillSingleObj(objInst) Then Return False
                MoveNext()
            Loop
        ElseIf TypeOf ObjDbOper Is DBOperDictionaryBase Then
            Dim ObjDic As DBOperDictionaryBase
            ObjDic = CType(ObjDbOper, DBOperDictionaryBase)
            ObjDic.Items.Clear()
            ObjDic.ResetStatus()
            KeyFields = ObjDic.KeyFields

            If KeyFields Is Nothing Then
                mErrDes = "带Key的集合类没有定义KeyFields"

                Return False
            End If

            While Not EOF
                Dim objInst As DBOperBase = CType(Activator.CreateInstance(ObjDic.ItemType), DBOperBase)
                Dim key As String = ""

                Try
                    ' The key joins the key column values with "_": KeyFields {"DeptID","EmpNo"}
                    ' with values 10 and "A7" gives "10_A7". A missing column throws and is
                    ' reported as a KeyFields error.
                    For i As Integer = 0 To KeyFields.Length - 1
                        If key.Length = 0 Then
                            key = CurRow(KeyFields(i)).ToString
                        Else
                            key = key & "_" & CurRow(KeyFields(i)).ToString
                        End If
                    Next
                Catch ex As Exception
                    mErrDes = "集合类KeyFields定义出错:" & ex.Message

                    Return False
                End Try

                objInst.Parent = ObjDbOper
                ObjDic.Items.Add(key, objInst)
                If Not FillSingleObj(objInst) Then Return False
                MoveNext()
            End While
        End If
        ObjDbOper.ResetStatus()
        ObjDbOper.IsNew = False

        Return True
    End Function

    ''' <summary>
    ''' Each call returns a fresh enumerator over the first table's rows, so a For Each over this
    ''' object does not move the cursor.
    ''' </summary>
    Public Function GetEnumerator() As IEnumerator(Of DataRow) Implements IEnumerable(Of DataRow).GetEnumerator
        Return mInnerDataSet.Tables(0).Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' Non-generic form required by IEnumerable, over the same rows.
    ''' </summary>
    Public Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
        Return mInnerDataSet.Tables(0).Rows.GetEnumerator
    End Function
End Class

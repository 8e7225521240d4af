''' <summary>
''' Collects named column values for one table and turns them into INSERT, UPDATE or DELETE
''' statements as literal SQL text. Callers set TableName, add fields with AddField, optionally mark
''' some as mapped with FilterMapField so they are skipped, and set PKAry before asking for update
''' or delete SQL. Fields are keyed by upper-cased name, so key lookups ignore case, while the
''' caller's spelling is what appears in the SQL. Each generator returns an empty string when there
''' is nothing to write or no key array is set.
''' </summary>
Public Class TBFieldCollection
    ''' <summary>
    ''' Keyed by FieldName.ToUpper; each TBField keeps the name as given, for output.
    ''' </summary>
    Public Fields As Dictionary(Of String, TBField)
    ''' <summary>
    ''' Key column names; each must already be added as a field, because GetUpdateSql and
    ''' GetDeleteSql look them up in Fields and a missing key makes Item throw KeyNotFoundException.
    ''' </summary>
    Public PKAry() As String
    Private mTableName As String
    Public Property TableName() As String
        Get
            Return mTableName
        End Get
        Set(ByVal Value As String)
            mTableName = Value
        End Set
    End Property

    Public ReadOnly Property Count() As Integer
        Get
            Return Fields.Count
        End Get
    End Property

    Public Sub New()
        Fields = New Dictionary(Of String, TBField)
    End Sub

    ''' <summary>
    ''' Replaces the dictionary with a new one; PKAry and TableName are kept.
    ''' </summary>
    Public Sub Clear()
        Fields = New Dictionary(Of String, TBField)
    End Sub

    ''' <summary>
    ''' IgnoreValueForInsert and IgnoreValueForUpdate act as sentinels: a field whose value equals
    ''' one is left out of that statement. GetUpdateSql also takes the WHERE value of key fields
    ''' from IgnoreValueForUpdate.
    ''' </summary>
    Public Sub AddField(ByVal FieldName As String, ByVal FieldValue As Object, Optional ByVal IgnoreValueForInsert As Object = Nothing, Optional ByVal IgnoreValueForUpdate As Object = Nothing, Optional ByVal FieldDfConversion As FieldDefaultConversion = FieldDefaultConversion.fdCurValue, Optional ByVal SelectOp As SelectStyle = SelectStyle.lmEquel, Optional ByVal MaxValueForMaxbetween As Object = Nothing)
        Dim field As New TBField
        With field
            .FieldName = FieldName
            .FieldValue = FieldValue
            .IsMaped = False
            .IgnoreValueForInsert = IgnoreValueForInsert
            .IgnoreValueForUpdate = IgnoreValueForUpdate
            .FieldDfConversion = FieldDfConversion
            .SelectOp = SelectOp
            .MaxValueForMaxbetween = MaxValueForMaxbetween
        End With
        ' Names differing only in case share one key, so adding "Id" after "ID" makes
        ' Dictionary.Add throw ArgumentException.
        Fields.Add(FieldName.ToUpper, field)
    End Sub

    ''' <summary>
    ''' Flags are only ever set to True here, so repeated calls add to the mapped set. Example with
    ''' fields A, B, C and MapFields {"b"}: IsMap skips B; NoMap skips A and C.
    ''' </summary>
    Public Sub FilterMapField(ByVal MapFields() As String, Optional ByVal MapType As FieldMapType = FieldMapType.IsMap)
        ' Returning early matters for NoMap, where an empty list would otherwise mark every field
        ' as mapped.
        If MapFields.Length = 0 Then Exit Sub
        If Me.Fields.Count = 0 Then Exit Sub
        If MapType = FieldMapType.IsMap Then
            '所列字段属于映射表，不写入本表
            For Each tmpStr As String In MapFields
                If Fields.ContainsKey(tmpStr.ToUpper) Then Fields.Item(tmpStr.ToUpper).IsMaped = True
            Next
        Else
            '所列之外的字段都不写入本表（字段名不分大小写）
            For Each field As TBField In Fields.Values
                If Not ContainsIgnoreCase(MapFields, field.FieldName) Then field.IsMaped = True
            Next
        End If
    End Sub

    ''' <summary>
    ''' Linear search, needed because MapFields entries may differ in case from FieldName.
    ''' </summary>
    Private Function ContainsIgnoreCase(ByVal Names() As String, ByVal Name As String) As Boolean
        For Each s As String In Names
            If String.Compare(s, Name, True) = 0 Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Builds the column list and the value list in one pass over Fields.
    ''' </summary>
    Public Function GetInsertSql() As String
        If Fields.Count = 0 Then Return ""
        Dim mstrFields As String, mstrValues As String
        mstrFields = "INSERT INTO " & mTableName & " ("
        mstrValues = " ) VALUES ("
        For Each field As TBField In Fields.Values
            '插入时 字段值不为初始值
            If field.FieldValue <> field.IgnoreValueForInsert And Not (field.IsMaped) Then
                mstrFields &= field.FieldName & ","
                ' Dispatch is by runtime type name: strings, dates and chars are quoted, Boolean
                ' becomes 1 or 0, and any other type goes through CDec, which throws
                ' InvalidCastException for a non-numeric value.
                Select Case field.FieldValue.GetType.Name
                    Case "String", "DateTime", "Char"
                        If field.FieldValue.ToString() = "" Then
                            Select Case field.FieldDfConversion
                                Case FieldDefaultConversion.fdCurValue
                                    mstrValues = mstrValues & "'" & field.FieldValue & "',"
                                Case FieldDefaultConversion.fdDBDefault
                                    mstrValues &= "default,"
                                Case FieldDefaultConversion.fdNull
                                    mstrValues &= "null,"
                            End Select
                        Else
                            Dim strVal As String = field.FieldValue.ToString()
                            ' The quote is rewritten per gDataOper.DBType. For O'Neil, Oracle and
                            ' DB2 give 'O'||Chr(39)||'Neil', SQLServer gives 'O'+Char(39)+'Neil',
                            ' and any other type gives 'O''Neil'.
                            If strVal.Contains("'") Then
                                '单引号 不能加密 解密 替换字符串
                                Select Case gDataOper.DBType
                                    Case DataBaseType.Oracle, DataBaseType.DB2
                                        strVal = strVal.Replace("'", "'||Chr(39)||'")
                                    Case DataBaseType.SQLServer
                                        strVal = strVal.Replace("'", "'+Char(39)+'")
                                    Case Else
                                        strVal = strVal.Replace("'", "''")
                                End Select
                            End If
                            mstrValues &= "'" & strVal & "',"
                        End If
                    Case "Boolean"
                        If CBool(field.FieldValue) Then
                            mstrValues &= "1,"
                        Else
                            mstrValues &= "0,"
                        End If
                    Case Else '用else做数据转换
                        ' Example: AddField("Age", 0, -1, , FieldDefaultConversion.fdDBDefault)
                        ' passes the ignore check, since 0 differs from -1, and is written as
                        ' default.
                        If CDec(field.FieldValue) = 0 Then
                            Select Case field.FieldDfConversion
                                Case FieldDefaultConversion.fdCurValue
                                    mstrValues = mstrValues & "" & field.FieldValue & ","
                                Case FieldDefaultConversion.fdDBDefault
                                    mstrValues &= "default,"
                                Case FieldDefaultConversion.fdNull
                                    mstrValues &= "null,"
                            End Select
                        Else
                            mstrValues = mstrValues & "" & field.FieldValue & ","
                        End If
                End Select
            End If
        Next
        ' When every field was skipped, the header still ends in "(", which signals that there is
        ' nothing to insert.
        If mstrFields.EndsWith("(") Then Return ""
        ' Drops the trailing comma from both parts. Fields A="x" and B=1 yield: INSERT INTO T (A,B
        ' ) VALUES ('x',1).
        Dim mstrSql As String = mstrFields.Substring(0, mstrFields.Length - 1) & mstrValues.Substring(0, mstrValues.Length - 1) & ")"
        Return mstrSql
    End Function

    Public Function GetUpdateSql() As String
        If Fields.Count = 0 Then Return ""
        Dim field As TBField
        Dim mstrSql As String = ""
        Dim mstrFields As String = ""
        mstrSql = "UPDATE " & mTableName & " SET "
        For Each field In Fields.Values
            ' A text-typed field with no update sentinel gets "" as one, stored back into the
            ' TBField. Empty strings are then left out of SET, and later calls see the changed
            ' sentinel.
            If field.IgnoreValueForUpdate Is Nothing AndAlso field.FieldValue IsNot Nothing Then
                Select Case field.FieldValue.GetType.Name
                    Case "String", "DateTime", "Char"
                        field.IgnoreValueForUpdate = ""
                End Select
            End If
            If field.FieldValue <> field.IgnoreValueForUpdate And Not (field.IsMaped) Then
                mstrFields &= field.FieldName & "="
                Select Case field.FieldValue.GetType().Name
                    Case "String", "DateTime", "Char"
                        If field.FieldValue.ToString() = "" Then
                            Select Case field.FieldDfConversion
                                Case FieldDefaultConversion.fdCurValue
                                    mstrFields = mstrFields & "'" & field.FieldValue & "',"
                                Case FieldDefaultConversion.fdDBDefault
                                    mstrFields &= "default,"
                                Case FieldDefaultConversion.fdNull
                                    mstrFields &= "null,"
                            End Select
                        Else
                            Dim strVal As String = field.FieldValue.ToString()
                            If strVal.Contains("'") Then
                                '单引号 不能加密 解密 替换字符串
                                Select Case gDataOper.DBType
                                    Case DataBaseType.Oracle, DataBaseType.DB2
                                        strVal = strVal.Replace("'", "'||Chr(39)||'")
                                    Case DataBaseType.SQLServer
                                        strVal = strVal.Replace("'", "'+Char(39)+'")
                                    Case Else
                                        strVal = strVal.Replace("'", "''")
                                End Select
                            End If
                            mstrFields &= "'" & strVal & "',"
                        End If
                    Case "Boolean"
                        If CBool(field.FieldValue) Then
                            mstrFields &= "1,"
                        Else
                            mstrFields &= "0,"
                        End If
                    Case Else '用else做数据转换
                        If CDec(field.FieldValue) = 0 Then
                            Select Case field.FieldDfConversion
                                Case FieldDefaultConversion.fdCurValue
                                    mstrFields = mstrFields & "" & field.FieldValue & ","
                                Case FieldDefaultConversion.fdDBDefault
                                    mstrFields &= "default,"
                                Case FieldDefaultConversion.fdNull
                                    mstrFields &= "null,"
                            End Select
                        Else
                            mstrFields = mstrFields & "" & field.FieldValue & ","
                        End If
                End Select
            End If
        Next
        ' Nothing differs from its sentinel, so there is no SET list and no statement.
        If mstrFields.Trim.Length = 0 Then Return ""
        mstrSql &= mstrFields
        mstrSql = mstrSql.Substring(0, mstrSql.Length - 1)
        ' Without key names no UPDATE is produced, even when a SET list was built.
        If PKAry Is Nothing Then
            Return ""
        Else
            mstrSql &= " WHERE "
            For Each s As String In PKAry
                field = Me.Fields.Item(s.ToUpper)
                mstrSql &= s & "="
                ' The quoting choice follows the type of FieldValue, but the value written comes
                ' from IgnoreValueForUpdate, so the sentinel holds the key's old value. Example:
                ' AddField("ID", "B2", , "B1") with PKAry {"ID"} yields SET ID='B2' WHERE ID='B1'.
                Select Case field.FieldValue.GetType.Name
                    Case "String", "DateTime", "Char"
                        ' Here quotes are doubled whatever the database type is.
                        mstrSql = mstrSql & "'" & CStr(field.IgnoreValueForUpdate).Replace("'", "''") & "' And "
                    Case Else '用else做数据转换
                        mstrSql = mstrSql & field.IgnoreValueForUpdate & " And "
                End Select
            Next
            ' Cuts the final "And " and leaves a trailing space.
            mstrSql = mstrSql.Substring(0, mstrSql.Length - 4)
            Return mstrSql
        End If
    End Function

    ''' <summary>
    ''' Unlike GetUpdateSql, the WHERE values are the key fields' current FieldValue, and IsMaped is
    ''' not consulted.
    ''' </summary>
    Public Function GetDeleteSql() As String
        If Fields.Count = 0 Then Return ""
        Dim mstrSql As String = ""
        mstrSql = "DELETE FROM " & mTableName
        ' Without key names no DELETE is produced, so an unkeyed collection cannot produce a
        ' statement for the whole table.
        If PKAry Is Nothing Then
            Return ""
        Else
            mstrSql &= " WHERE "
            For Each s As String In PKAry
                Dim field As TBField = Fields.Item(s.ToUpper)
                mstrSql &= s & "="
                Select Case field.FieldValue.GetType.Name
                    Case "String", "DateTime", "Char"
                        mstrSql = mstrSql & "'" & CStr(field.FieldValue).Replace("'", "''") & "' And "
                    Case Else '用else做数据转换
                        mstrSql = mstrSql & field.FieldValue & " And "
                End Select
            Next
            ' Cuts the final "And ". Example: PKAry {"ID"} with ID=7 gives DELETE FROM T WHERE
            ' ID=7 followed by a space.
            mstrSql = mstrSql.Substring(0, mstrSql.Length - 4)
            Return mstrSql
        End If
    End Function


End Class

Imports DB.Base.Data.Svc

Namespace Global.DB.Base.Pub
    ''' <summary>
    ''' 公共函数: 编号、序列号、年龄、字符类型、舍入
    ''' </summary>
    Public Module PubLib

        ''' <summary>
        ''' 字符类型
        ''' </summary>
        Public Enum EnumCharType
            CharOther = 0
            CharDigit = 1
            CharLetter = 2
        End Enum

        ''' <summary>
        ''' 末尾数字加一, 保持其位数(前补0)。数字位用尽时: bFixLen=True 抛出异常(编码资源用尽), 否则进位加长
        ''' 例: "000009" -> "000010", "处方9" -> "处方10"
        ''' </summary>
        Public Function StrGetNextID(ByVal strID As String, Optional ByVal bFixLen As Boolean = False) As String
            strID = strID & ""
            Dim i As Integer = strID.Length
            ' Walks back over the trailing digits, e.g. "处方9" stops at i = 2, giving prefix "处方"
            ' and number "9".
            While i > 0 AndAlso Char.IsDigit(strID(i - 1))
                i -= 1
            End While
            Dim strPre As String = strID.Substring(0, i)
            Dim strNum As String = strID.Substring(i)
            If strNum.Length = 0 Then Throw New ArgumentException("编号末尾没有数字:" & strID)
            ' Going through Decimal allows long digit runs, and PadLeft restores leading zeros:
            ' "000009" becomes 10, then "000010"; "99" becomes "100", one character longer.
            Dim strNext As String = (Decimal.Parse(strNum) + 1).ToString.PadLeft(strNum.Length, "0"c)
            If strNext.Length > strNum.Length AndAlso bFixLen Then
                Throw New OverflowException(strNum.Length & "位编码资源用尽:" & strID)
            End If
            Return strPre & strNext
        End Function

        ''' <summary>
        ''' 表中以 strPrefix 开头、其后为 iWidth 位数字的最大编号加一; 没有时为 strPrefix 加 1 (前补0到 iWidth 位)
        ''' </summary>
        Public Function StrGetSerialNo(ByVal strTable As String, ByVal strColumn As String, ByVal strPrefix As String, ByVal iWidth As Integer) As String
            Dim da As DataAccess = DataAccess.NewInstance("")
            ' Only rows with exactly strPrefix.Length + iWidth characters are considered, so for
            ' prefix "RX" and width 4 the query matches "RX%" with length 6, and "RX12" or
            ' "RX00042" are ignored.
            Dim sql As String = "Select Max(" & strColumn & ") From " & strTable & " Where " & strColumn & " Like " & da.ParamName(0) & _
                                " And " & LenFunc(da) & "(" & strColumn & ")=" & da.ParamName(1)
            ' Any % or _ inside the prefix is preceded by a backslash, so it is not treated as a
            ' LIKE wildcard.
            Dim dt As DataTable = GetParamTable(da, sql, strPrefix.Replace("%", "\%").Replace("_", "\_") & "%", strPrefix.Length + iWidth)
            Dim objMax As Object = dt.Rows(0)(0)
            ' When no row matches, Max returns a null, so the first number is the prefix plus "1"
            ' padded, e.g. "RX0001".
            If IsDBNull(objMax) OrElse CStr(objMax) = "" Then Return strPrefix & "1".PadLeft(iWidth, "0"c)
            ' The suffix after the prefix is incremented at fixed length, e.g. "RX0042" gives
            ' "RX0043". "RX9999" throws instead of growing to a five-digit number that the length
            ' filter would never find again.
            Return strPrefix & StrGetNextID(CStr(objMax).Substring(strPrefix.Length), True)
        End Function

        ''' <summary>
        ''' 由出生日期得周岁(文本), 出生日期无效时为空
        ''' </summary>
        Public Function StrGetAgeFromBirthday(ByVal strBirthday As String) As String
            If Not IsDate(strBirthday) Then Return ""
            Dim dBirth As Date = CDate(strBirthday).Date
            Dim dToday As Date = Now.Date
            Dim iAge As Integer = dToday.Year - dBirth.Year
            ' Subtracts one when this year's birthday is still ahead. A 29 February birthday
            ' counts as reached on 28 February in non-leap years, because AddYears moves it to
            ' that day.
            If dBirth.AddYears(iAge) > dToday Then iAge -= 1
            ' A birthday in the future gives 0 rather than a negative age.
            If iAge < 0 Then iAge = 0
            Return iAge.ToString
        End Function

        ''' <summary>
        ''' 数组上界, 数组为 Nothing 时为 -1
        ''' </summary>
        Public Function UBoundAry(ByVal ary As Array) As Integer
            If ary Is Nothing Then Return -1
            Return ary.Length - 1
        End Function

        ''' <summary>
        ''' 首字符类型
        ''' </summary>
        Public Function StrFirstChrType(ByVal str As Object) As EnumCharType
            Dim s As String = str & ""
            If s.Length = 0 Then Return EnumCharType.CharOther
            If Char.IsDigit(s(0)) Then Return EnumCharType.CharDigit
            ' Char.IsLetter is also true for CJK characters, so text beginning with a Chinese
            ' character gives CharLetter.
            If Char.IsLetter(s(0)) Then Return EnumCharType.CharLetter
            Return EnumCharType.CharOther
        End Function

        ''' <summary>
        ''' 按 iDigits 位小数舍入。iMode: 0 四舍五入, 1 进位, 2 舍去
        ''' </summary>
        Public Function Round(ByVal dValue As Double, ByVal iDigits As Integer, Optional ByVal iMode As Integer = 0) As Double
            Dim dFactor As Double = Math.Pow(10, iDigits)
            Select Case iMode
                Case 1
                    ' The scaled value is first rounded to 9 places to remove binary noise.
                    ' Without it, 1.1 × 100 = 110.00000000000001 would round up to 111, giving
                    ' 1.11.
                    Return Math.Ceiling(Math.Round(dValue * dFactor, 9)) / dFactor
                Case 2
                    ' Truncate moves toward zero, so negatives are cut the same way: -1.239 at 2
                    ' digits gives -1.23.
                    Return Math.Truncate(Math.Round(dValue * dFactor, 9)) / dFactor
                Case Else
                    ' AwayFromZero sends 2.5 to 3 rather than to 2. This overload accepts iDigits
                    ' only from 0 to 15, while modes 1 and 2 accept any value.
                    Return Math.Round(dValue, iDigits, MidpointRounding.AwayFromZero)
            End Select
        End Function

        Private Function LenFunc(ByVal da As DataAccess) As String
            ' Names the database's string-length function for StrGetSerialNo's length filter; any
            ' type other than SQLServer or MySql gets "Length".
            If da.DBType = DataBaseType.SQLServer Then Return "Len"
            If da.DBType = DataBaseType.MySql Then Return "Char_Length"
            Return "Length"
        End Function

        ''' <summary>
        ''' 带参数的查询(参数名由 DataAccess.ParamName 给出), 在 da 的事务内时随事务执行
        ''' </summary>
        Friend Function GetParamTable(ByVal da As DataAccess, ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
            If da Is Nothing Then Throw New InvalidOperationException(ModPub.gErr.ErrDes)
            Dim rs As New DataResultSet
            ' A failed query raises the DataAccess error text instead of returning Nothing, and
            ' only the first table of the result set is returned.
            If Not da.GetRs(sql, rs, values) Then Throw New InvalidOperationException(da.ErrDes)
            Return rs.InnerDataSet.Tables(0)
        End Function
    End Module
End Namespace

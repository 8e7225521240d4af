' Holds state shared by the forms: the temporary document path, login details, patient and
' new-record flag. It also has helpers that move data between byte arrays, XML documents and
' files. Documents make a round trip: GetDocFromByte writes record bytes to a uniquely named
' temporary .doc and returns its path, and GetByteFromDoc reads that file back into a byte array
' after editing. XML makes the same trip in memory through GetXMLDocFromByte and
' GetByteFromXmlDoc. The two UpLoadToServer overloads copy a file, and the two-argument one asks
' the user before replacing an existing target.
Imports System.Xml
Imports System.IO
Public Module modEMR
#Region "全局变量"
    '临时文件路径
    Public TempFilePath As String = Nothing
    ''' <summary>
    ''' Read by FromEmr's save, which stamps EmpId and EmpName on each history row.
    ''' </summary>
    Public LogInfo As TdMessage
    Public Patient As TdPatiMessage
    ''' <summary>
    ''' FromEmr's save tests this for True and then starts the history row's serial number, row
    ''' number, modify type and note blank.
    ''' </summary>
    Public NewOpen As Boolean   '编辑状态全局变量（0，代表编辑；1，代表新增）
#End Region
#Region "枚举"
    ''' <summary>
    ''' Scope of a model: all, one department or one employee. It is the type parameter of the path
    ''' functions below.
    ''' </summary>
    Public Enum enumModelType
        All = 0
        Dept = 1
        Emp = 2
    End Enum

    Public Enum enumShowType
        Text = 0
        Table = 1
    End Enum

    Public Enum eunmElementCtl_Type
        Xml = 0
        Db = 1
    End Enum
#End Region

#Region "结构体"
    ''' <summary>
    ''' Login details. Of these fields, FromEmr reads only EmpId and EmpName.
    ''' </summary>
    Public Structure TdMessage
        Public DeptName As String
        Public DeptId As String
        Public EmpName As String
        Public EmpId As String
    End Structure

    Public Structure TdPatiMessage
        Public SerialNo As String
        Public PatiName As String
    End Structure
#End Region

#Region "读取XML为XMLDOCUMENT"
    ''' <summary>
    ''' byte[]==>xmlByte
    '''XmlDocument==>xmlDoc
    ''' </summary>
    ''' <param name="xmlByte"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetXMLDocFromByte(ByVal xmlByte As Byte()) As XmlDocument
        ' No exception is caught here. Bytes that are not well-formed XML make Load throw to the
        ' caller, and a Nothing array fails when the stream is built.
        Dim xmlDoc As New XmlDocument
        Dim xmlStream As MemoryStream = New MemoryStream(xmlByte)
        xmlDoc.Load(xmlStream)
        Return xmlDoc
    End Function
#End Region

#Region "xmlDoc 转byte[]"
    ''' <summary>
    ''' xmlDoc==>byte[]
    ''' </summary>
    ''' <param name="xmlDoc"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetByteFromXmlDoc(ByVal xmlDoc As XmlDocument) As Byte()
        ' Passing the result to GetXMLDocFromByte rebuilds the document.
        Dim xmlStream As MemoryStream = New MemoryStream
        xmlDoc.Save(xmlStream)
        ' ToArray returns the saved XML alone, xmlStream.Length bytes, without the unused rest of
        ' the stream's internal array.
        Return xmlStream.ToArray()
    End Function
#End Region

#Region "保存Doc到客户端"
    Public Function GetDocFromByte(ByVal DocByte As Byte()) As String
        ' The name is a new GUID, such as "/tmp/3f2504e04f8911d39a0c0305e82c3301.doc" in the user's
        ' temporary folder, so no other document's file is overwritten by FileMode.Create.
        Dim FileTempPath As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".doc")
        ' FileMode.Create makes a new file or empties an existing one. An empty DocByte gives a
        ' zero-length file.
        Dim fsWrite As FileStream = New FileStream(FileTempPath, FileMode.Create)
        Dim bw As BinaryWriter = New BinaryWriter(fsWrite)
        bw.Write(DocByte)
        bw.Flush()
        ' Closing the writer also closes fsWrite, so the file is released before its path is
        ' returned and loaded.
        bw.Close()
        Return FileTempPath
    End Function
#End Region

#Region "将Doc转换为byte[]"
    ''' <summary>
    ''' DocByte is ByRef, so on success the caller's variable receives the new array. For a property
    ''' such as a record's DOC, this happens by copy-back. Any exception gives False, for instance a
    ''' missing file under FileMode.Open.
    ''' </summary>
    Public Function GetByteFromDoc(ByRef DocByte As Byte(), ByVal DocPath As String) As Boolean
        Try
            Dim fsRead As FileStream = New FileStream(DocPath, FileMode.Open)
            Dim br As BinaryReader = New BinaryReader(fsRead)
            ' The whole file is read in one call, with its length taken from the stream.
            DocByte = br.ReadBytes(fsRead.Length)
            br.Close()
            fsRead.Close()
        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function
#End Region

#Region "产生随机文件名"
    ''' <summary>
    ''' 产生随机文件名
    ''' </summary>
    ''' <param name="iLength">文件名长度</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function MakeRandomString(ByVal iLength As Integer) As String
        Dim sString As String = Nothing
        ' The seed is taken from a new GUID, so calls made within the same millisecond differ too.
        Dim ra As New Random(Guid.NewGuid().GetHashCode())
        Dim low As Integer
        Dim high As Integer
        Dim x As Integer '临时整型数
        Dim i As Integer '计数变量

        '先取中数字部分
        low = 48
        high = 57
        '随机产生数字符号，加入到随机字符串中去
        i = 0
        ' Each pass adds one character until iLength have been built. With iLength 0 or less the
        ' loop never runs, and Nothing is returned because sString starts as Nothing.
        While i < iLength
            x = ra.Next(low, high)

            If (x >= low And x <= high) Then
                ' Concatenating onto Nothing treats it as empty, so the first pass yields a
                ' one-character string. For example, iLength 3 gives three digit characters such
                ' as "507".
                sString &= Chr(x)
                i += 1
            End If
        End While
        Return sString '返回生成的随机字符串
    End Function
#End Region

#Region "上传文件"
    Public Function UpLoadToServer(ByVal clientFilePath As String, ByVal serverFilePath As String, ByVal isCoverage As Boolean) As Boolean
        ' An existing server file is replaced only when isCoverage is True.
        Try
            ' Any failure from Copy is turned into False, such as a missing source, or an existing
            ' target when overwriting is off.
            File.Copy(clientFilePath, serverFilePath, isCoverage)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' 上传文件
    ''' </summary>
    ''' <param name="clientFilePath">客户端文件路径</param>
    ''' <param name="serverFilePath">服务器文件路径</param>
    ''' <returns>成败返回True/False</returns>
    ''' <remarks></remarks>
    Public Function UpLoadToServer(ByVal clientFilePath As String, ByVal serverFilePath As String) As Boolean
        ' Answering Yes copies with overwrite. Answering No reaches End Function and returns
        ' False, the Boolean default. A target that does not exist is copied without overwrite.
        If File.Exists(serverFilePath) Then
            If (MessageBox.Show("文件已经存在，是否覆盖？", "提示", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes) Then
                Return UpLoadToServer(clientFilePath, serverFilePath, True)
            End If
        Else
            Return UpLoadToServer(clientFilePath, serverFilePath, False)
        End If
    End Function
#End Region

#Region "下载文件"
    ''' <summary>
    ''' 下载文件
    ''' </summary>
    ''' <param name="serverFilePath">服务器文件路径</param>
    ''' <param name="clientFilePath">客户端文件路径</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DownLoadFromServer(ByVal serverFilePath As String, ByVal clientFilePath As String) As Boolean

    End Function
#End Region

#Region "获取客户端Xls文件路径EMR"
    Public Function GetClientFilePath_Emr(ByVal fileName As String, ByVal type As enumModelType) As String
        Dim rValue As String = ""
        Select Case type
            Case enumModelType.All
            Case enumModelType.Dept
            Case enumModelType.Emp
        End Select
        Return rValue
    End Function
#End Region

#Region "获取客户端Xls文件路径EMR_TEMP"
    Public Function GetClientFilePath_EmrTemp(ByVal fileName As String, ByVal type As enumModelType) As String
        Dim rValue As String = ""
        Select Case type
            Case enumModelType.All
            Case enumModelType.Dept
            Case enumModelType.Emp
        End Select
        Return rValue
    End Function
#End Region

#Region "获取服务器器Xls文件路径EMR"
    Public Function GetServerFilePath_Emr(ByVal fileName As String, ByVal type As enumModelType) As String
        Dim rValue As String = ""
        Select Case type
            Case enumModelType.All
            Case enumModelType.Dept
            Case enumModelType.Emp
        End Select
        Return rValue
    End Function
#End Region

#Region "获取服务器XLS文件路径EMR_TEMP"
    Public Function GetServerFilePath_EmrTemp(ByVal fileName As String, ByVal type As enumModelType) As String
        Dim rValue As String = ""
        Select Case type
            Case enumModelType.All
            Case enumModelType.Dept
            Case enumModelType.Emp
        End Select
        Return rValue
    End Function
#End Region
End Module

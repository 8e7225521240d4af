Imports System.ComponentModel
Imports System.Globalization
Imports DB.Base.Data.Svc
Imports DB.His.EMR

Namespace Global.DB.WinForm.Control
    ''' <summary>
    ''' A tree of fixed headings (KFNodes), each listing the rows of its query under it. Init runs the
    ''' queries with the parts of GetStringPara, split at ";", as their parameters @p0, @p1 ...
    ''' </summary>
    Public Class KFTreeView
        Inherits TreeView

        Public Property BindingProperty As String = ""
        Public Property BindingShowProperty As String = ""
        Public Property GetStringPara As String = ""
        ''' <summary>When True the listed rows are fixed nodes too, like the headings.</summary>
        Public Property IsAllFixNode As Boolean
        Public ReadOnly Property KFNodes As New List(Of KFTreeCustomNode)

        Public Event NodeSelected(ByVal sender As Object, ByVal e As KFTreeNode)

        Public ReadOnly Property CurNode As KFTreeNode
            Get
                Return TryCast(SelectedNode, KFTreeNode)
            End Get
        End Property

        Public Sub Init()
            Nodes.Clear()
            Dim paras() As Object = GetStringPara.Split(";"c)
            For Each def As KFTreeCustomNode In KFNodes
                Dim head As New KFTreeNode(def.Text, "", True)
                Nodes.Add(head)
                Dim aRS As New DataResultSet
                If gDataOper.GetRs(def.Sql, aRS, paras) Then
                    For Each row As DataRow In aRS
                        head.Nodes.Add(New KFTreeNode(row(1).ToString, row(0).ToString, IsAllFixNode))
                    Next
                End If
            Next
        End Sub

        Public Sub ExpFixSubNode()
            For Each head As TreeNode In Nodes
                head.Expand()
            Next
        End Sub

        ''' <summary>Selects the first listed row with this text.</summary>
        Public Sub SelectNode(ByVal text As String)
            For Each head As TreeNode In Nodes
                For Each node As KFTreeNode In head.Nodes
                    If node.Text = text Then
                        SelectedNode = node
                        Exit Sub
                    End If
                Next
            Next
        End Sub

        Protected Overrides Sub OnAfterSelect(ByVal e As TreeViewEventArgs)
            MyBase.OnAfterSelect(e)
            RaiseEvent NodeSelected(Me, TryCast(e.Node, KFTreeNode))
        End Sub
    End Class

    Public Class KFTreeNode
        Inherits TreeNode

        Public Property NodeID As String
        Public Property IsFixNode As Boolean

        Public Sub New(ByVal text As String, ByVal nodeID As String, ByVal isFixNode As Boolean)
            MyBase.New(text)
            Me.NodeID = nodeID
            Me.IsFixNode = isFixNode
        End Sub

        Public ReadOnly Property ParentNode As KFTreeNode
            Get
                Return TryCast(Parent, KFTreeNode)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A heading of a KFTreeView and the query listing the rows under it: its first column is the
    ''' row's NodeID, its second the text shown. The forms' resources hold it as "heading|query".
    ''' </summary>
    <TypeConverter(GetType(KFTreeCustomNodeConverter))>
    Public Class KFTreeCustomNode
        Public Property Text As String
        Public Property Sql As String
    End Class

    Public Class KFTreeCustomNodeConverter
        Inherits TypeConverter

        Public Overrides Function CanConvertFrom(ByVal context As ITypeDescriptorContext, ByVal sourceType As Type) As Boolean
            Return sourceType Is GetType(String) OrElse MyBase.CanConvertFrom(context, sourceType)
        End Function

        Public Overrides Function ConvertFrom(ByVal context As ITypeDescriptorContext, ByVal culture As CultureInfo, ByVal value As Object) As Object
            If TypeOf value Is String Then
                Dim parts() As String = CStr(value).Split(New Char() {"|"c}, 2)
                Return New KFTreeCustomNode With {.Text = parts(0), .Sql = parts(1)}
            End If
            Return MyBase.ConvertFrom(context, culture, value)
        End Function
    End Class
End Namespace

Imports DB.Base.Data.Svc
Imports DB.His.EMR.ENT.Client

Namespace Global.DB.His.EMR.CTL.Client
    ''' <summary>
    ''' The templates of one scope: TYPE 0 lists the whole hospital's; TYPE 1 and 2 those of the
    ''' department or employee in TYPE_INFOID.
    ''' </summary>
    Public Class EmrTempCollection
        Inherits DBOperListBase
        Public TYPE As String = ""
        Public TYPE_INFOID As String = ""

        Public Sub New()
            DataObj = gDataOper
        End Sub

        Public Overrides ReadOnly Property ItemType() As Type
            Get
                Return GetType(EnEmrTemp)
            End Get
        End Property

        ''' <summary>
        ''' The index runs from 0 to Count - 1 over the rows loaded by the last query, and the entry
        ''' is returned typed as EnEmrTemp.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As EnEmrTemp
            Get
                Return InnerList(index)
            End Get
        End Property

        Public Overrides Function QueryData() As Boolean
            ' Trace: TYPE "1" with TYPE_INFOID "D7" matches only rows that have both TYPE '1' and
            ' TYPE_INFOID 'D7'. TYPE "0" matches every TYPE '0' row whatever its TYPE_INFOID.
            ' Results come back sorted by template name.
            Return QueryInto(Me, "Select * From Emr_Temp Where TYPE=@p0 And (TYPE='0' Or TYPE_INFOID=@p1) Order By EMR_T_NAME", TYPE, TYPE_INFOID)
        End Function
    End Class

    ''' <summary>A patient's earlier records, oldest first.</summary>
    Public Class EmrPreviousRecordsCollection
        Inherits DBOperListBase
        Public InPatiID As String = ""

        Public Sub New()
            DataObj = gDataOper
        End Sub

        Public Overrides ReadOnly Property ItemType() As Type
            Get
                Return GetType(EnEmrPreviousRecords)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As EnEmrPreviousRecords
            Get
                Return InnerList(index)
            End Get
        End Property

        Public Overrides Function QueryData() As Boolean
            ' The sort is on EMR_T_CREATEDATETIME, which EnEmrPreviousRecords holds as a String.
            Return QueryInto(Me, "Select * From Emr_Previous_Records Where INPATIID=@p0 Order By EMR_T_CREATEDATETIME", InPatiID)
        End Function
    End Class

    ''' <summary>
    ''' Holds EnEmrElements rows. It declares no constructor, query or typed indexer of its own,
    ''' only ItemType.
    ''' </summary>
    Public Class EmrElementsCollection
        Inherits DBOperListBase

        Public Overrides ReadOnly Property ItemType() As Type
            Get
                Return GetType(EnEmrElements)
            End Get
        End Property
    End Class

    ''' <summary>The sections of template EMR_T_ID, in the order they were added.</summary>
    Public Class EmrModelCollection
        Inherits DBOperListBase
        ''' <summary>
        ''' This is the filter for QueryData. CEmrTemp.SyncDataBeforeQuery copies the owning
        ''' template's id here.
        ''' </summary>
        Public EMR_T_ID As String = ""

        Public Overrides ReadOnly Property ItemType() As Type
            Get
                Return GetType(EnEmrModel)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As EnEmrModel
            Get
                Return InnerList(index)
            End Get
        End Property

        ''' <summary>Adds a new, empty section to the template and returns it.</summary>
        Public Function Add() As EnEmrModel
            ' The new section gets this collection as its Parent and shares its DataObj. The
            ' collection is marked dirty at once, before any field of the section is set.
            Dim aModel As New EnEmrModel
            aModel.Parent = Me
            aModel.DataObj = DataObj
            InnerList.Add(aModel)
            IsDirty = True
            Return aModel
        End Function

        Public Overrides Function QueryData() As Boolean
            ' Rows come back sorted by NAME, so after a reload the order follows the names and not
            ' the order of Add calls.
            Return QueryInto(Me, "Select * From Emr_Model Where EMR_T_ID=@p0 Order By NAME", EMR_T_ID)
        End Function
    End Class

    ''' <summary>
    ''' A template with its sections, saved together in one transaction. A new template gets its
    ''' EMR_T_ID on the first save, and every section is tied to it then.
    ''' </summary>
    Public Class CEmrTemp
        Inherits DBOperBase
        ''' <summary>
        ''' Field initializers run before the constructor body, so both objects already exist when
        ''' SetParent and SetDataObj are called.
        ''' </summary>
        Public objEnEmrTemp As New EnEmrTemp
        Public objEmrModelCollection As New EmrModelCollection

        Public Sub New()
            DataObj = gDataOper
            SetParent()
            SetDataObj()
        End Sub

        ''' <summary>
        ''' EMR_T_NAME, TYPE and TYPE_INFOID pass straight through to objEnEmrTemp. Setting them
        ''' therefore changes that entity's own values and its dirty state.
        ''' </summary>
        Public Property EMR_T_NAME() As String
            Get
                Return objEnEmrTemp.EMR_T_NAME
            End Get
            Set(ByVal value As String)
                objEnEmrTemp.EMR_T_NAME = value
            End Set
        End Property

        Public Property TYPE() As String
            Get
                Return objEnEmrTemp.TYPE
            End Get
            Set(ByVal value As String)
                objEnEmrTemp.TYPE = value
            End Set
        End Property

        Public Property TYPE_INFOID() As String
            Get
                Return objEnEmrTemp.TYPE_INFOID
            End Get
            Set(ByVal value As String)
                objEnEmrTemp.TYPE_INFOID = value
            End Set
        End Property

        Public Overrides Sub SyncDataBeforeQuery()
            ' Copies the template id into the section collection's filter, so its query loads only
            ' this template's sections. For a template not yet saved, that id is empty or Nothing.
            objEmrModelCollection.EMR_T_ID = objEnEmrTemp.EMR_T_ID
        End Sub

        Public Overrides Function Save() As Boolean
            ' ToString("N") gives 32 hex digits with no hyphens. An existing id is kept, so
            ' repeated saves reuse the same id.
            If String.IsNullOrEmpty(objEnEmrTemp.EMR_T_ID) Then objEnEmrTemp.EMR_T_ID = Guid.NewGuid.ToString("N")
            ' Every section is restamped on each save, which also covers sections added with Add
            ' after loading. With 3 sections, the loop sets indexes 0 to 2.
            For i As Integer = 0 To objEmrModelCollection.Count - 1
                objEmrModelCollection(i).EMR_T_ID = objEnEmrTemp.EMR_T_ID
            Next
            Return MyBase.Save()
        End Function
    End Class
End Namespace

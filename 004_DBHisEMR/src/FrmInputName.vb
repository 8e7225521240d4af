''' <summary>
''' Dialog form that collects one line of text under a caller-supplied caption. InputName reads and
''' writes the text box directly, and Caption sets both the label and the window title.
''' </summary>
Public Class FrmInputName

    Public Property InputName() As String
        Set(ByVal value As String)
            Me.txtInputName.Text = value
        End Set
        Get
            Return txtInputName.Text
        End Get
    End Property

    Public Property Caption() As String
        Set(ByVal value As String)
            lbInputName.Text = value
            ' The getter returns only the label text, so the title prefix is never part of the
            ' value read back.
            Me.Text = "录入" & value
        End Set
        Get
            Return lbInputName.Text
        End Get
    End Property

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Setting DialogResult on a form shown modally closes it and makes ShowDialog return OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

End Class

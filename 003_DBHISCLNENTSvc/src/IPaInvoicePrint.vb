''' <summary>
''' Invoice printing contract with setup, print and preview, plus three calls that each take an
''' existing invoice or record ID.
''' </summary>
Public Interface IPaInvoicePrint
    Sub Init()
    Sub PrintInvoice()
    Sub PrintPreview()
    Sub RePrintInvoice(ByVal OldInvID As String)
    Sub RenewPrint(ByVal OldInvID As String)
    Sub ReAddInvPrint(ByVal RekID As String)
End Interface

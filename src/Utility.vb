<ComClass("5fdba6bf-bf2f-46b9-9c99-402a2ea443ff", "e1d94cb2-1f2d-4809-b098-315da7861553", "d0f392e2-4fba-4af5-b526-d623a32107d1")> Public Class Utility

#Region "COM GUIDs"
    ' These  GUIDs provide the COM identity for this class 
    ' and its COM interfaces. If you change them, existing 
    ' clients will no longer be able to access the class.
    Public Const ClassId As String = "5fdba6bf-bf2f-46b9-9c99-402a2ea443ff"
    Public Const InterfaceId As String = "e1d94cb2-1f2d-4809-b098-315da7861553"
    Public Const EventsId As String = "d0f392e2-4fba-4af5-b526-d623a32107d1"
#End Region

    ' A creatable COM class must have a Public Sub New() 
    ' with no parameters, otherwise, the class will not be 
    ' registered in the COM registry and cannot be created 
    ' via CreateObject.
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' COM entry point. Every value arrives as a string, so amounts are passed as text. zRefundAmt
    ''' may be omitted and then is "0".
    ''' </summary>
    Public Sub AxMemberLoyalty(ByVal zActionType As Module1.ActionType, ByVal zContextLanguage As String, ByVal zContextCompany As String,
                               ByVal zContextLogUser As String, ByVal zProxyDomain As String,
                               ByVal zProxyUserName As String, ByVal zProxyPassword As String,
                               ByVal zStoreId As String, ByVal zMemberCardNo As String, ByVal zInvoiceNo As String,
                               ByVal zInvoiceAmt As String, ByVal zVposPath As String, Optional ByVal zRefundAmt As String = "0")

        ' Arguments are passed by position, so this order must follow the TrLoyalty constructor.
        Dim xForm As New TrLoyalty(zActionType, zContextLanguage, zContextCompany, zContextLogUser, zProxyDomain, zProxyUserName, zProxyPassword, zStoreId, zMemberCardNo, zInvoiceNo, zInvoiceAmt, zVposPath, zRefundAmt)
        ' ShowDialog blocks, so the COM caller waits here until staff close the dialog.
        xForm.ShowDialog()
        xForm.Dispose()

    End Sub

End Class

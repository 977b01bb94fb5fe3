' Plays the point-of-sale caller: creates TestVb.Utility and calls AxMemberLoyalty with the
' command-line arguments, the first one the action (Redeem or Refund), then the 12 texts in order.
Module Program

    <STAThread>
    Sub Main(ByVal zArgs As String())
        If zArgs.Length < 12 Then
            Console.WriteLine("Example Redeem|Refund ContextLanguage ContextCompany ContextLogUser ProxyDomain ProxyUserName ProxyPassword StoreId MemberCardNo InvoiceNo InvoiceAmt VposPath [RefundAmt]")
            Return
        End If
        Dim xActionType = CType([Enum].Parse(GetType(TestVb.Module1.ActionType), zArgs(0)), TestVb.Module1.ActionType)
        Dim xUtility As New TestVb.Utility()
        If zArgs.Length > 12 Then
            xUtility.AxMemberLoyalty(xActionType, zArgs(1), zArgs(2), zArgs(3), zArgs(4), zArgs(5), zArgs(6), zArgs(7), zArgs(8), zArgs(9), zArgs(10), zArgs(11), zArgs(12))
        Else
            xUtility.AxMemberLoyalty(xActionType, zArgs(1), zArgs(2), zArgs(3), zArgs(4), zArgs(5), zArgs(6), zArgs(7), zArgs(8), zArgs(9), zArgs(10), zArgs(11))
        End If
    End Sub

End Module

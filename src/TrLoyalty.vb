''' <summary>
''' Runs one loyalty redeem or refund as a dialog for the point-of-sale caller. The constructor only
''' stores the caller's texts and builds the call context and Windows credential. Load opens the
''' service client, reads the card's points into xCheck and fills the labels, and disables posting
''' when that check fails or the card is blocked. Both conversions read xCheck, so the points box,
''' the refund prefill and the OK handler all depend on Load having succeeded first. OK validates,
''' posts, writes the outcome file and ends the dialog, and closing releases the client.
''' </summary>
Public Class TrLoyalty

    Private xActionType As Module1.ActionType
    Private xStoreId As String
    Private xMemberCardNo As String
    Private xInvoiceNo As String
    ''' <summary>
    ''' Amounts stay text until used. Each handler parses them with Decimal.TryParse under the
    ''' current culture, so a bad value is reported where it is used rather than in the constructor.
    ''' </summary>
    Private xInvoiceAmt As String
    Private xVposPath As String
    Private xRefundAmt As String
    ''' <summary>
    ''' The same context goes with the check and the post, so both run under one company, language
    ''' and logon user.
    ''' </summary>
    Private xContext As VsLoy.CallContext
    Private xCredential As System.Net.NetworkCredential
    Private xClient As VsLoy.LoyaltyMemberServiceClient
    ' The card's points as the service reported them on load; Nothing until the check succeeded.
    Private xCheck As VsLoy.SYDANIA_LoyaltyMemberVPOSPoints

    ''' <summary>
    ''' Takes the values of Utility.AxMemberLoyalty in the same order. Amounts arrive as text.
    ''' </summary>
    Public Sub New(ByVal zActionType As Module1.ActionType, ByVal zContextLanguage As String, ByVal zContextCompany As String,
                   ByVal zContextLogUser As String, ByVal zProxyDomain As String,
                   ByVal zProxyUserName As String, ByVal zProxyPassword As String,
                   ByVal zStoreId As String, ByVal zMemberCardNo As String, ByVal zInvoiceNo As String,
                   ByVal zInvoiceAmt As String, ByVal zVposPath As String, ByVal zRefundAmt As String)

        InitializeComponent()

        xActionType = zActionType
        xStoreId = zStoreId
        xMemberCardNo = zMemberCardNo
        xInvoiceNo = zInvoiceNo
        xInvoiceAmt = zInvoiceAmt
        xVposPath = zVposPath
        xRefundAmt = zRefundAmt
        xContext = New VsLoy.CallContext With {.Company = zContextCompany, .Language = zContextLanguage, .LogonAsUser = zContextLogUser}
        xCredential = New System.Net.NetworkCredential(zProxyUserName, zProxyPassword, zProxyDomain)

    End Sub

    Private Sub TrLoyalty_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        lblAction.Text = xActionType.ToString()
        lblCardNo.Text = xMemberCardNo
        lblInvoiceNo.Text = xInvoiceNo
        lblInvoiceAmt.Text = xInvoiceAmt
        ' Refund points come from the refund amount rather than being typed, so the box is
        ' editable only for Redeem.
        txtPoints.ReadOnly = (xActionType = Module1.ActionType.Refund)

        Try
            ' The endpoint comes from the application configuration.
            xClient = New VsLoy.LoyaltyMemberServiceClient()
            ' The credential has to be in place before the channel opens, and here the check below
            ' is the call that opens it.
            xClient.ClientCredentials.Windows.ClientCredential = xCredential
            xCheck = CallService(Function() xClient.vPOSCheckPointsSvc(xContext, xMemberCardNo, xStoreId))
        Catch ex As Exception
            ' A failure in creating the client or in the check leaves xCheck Nothing and OK
            ' disabled, so no later handler reads it.
            Refuse(ex.Message)
            Return
        End Try

        lblStatus.Text = xCheck.status
        lblAffiliation.Text = xCheck.affiliation
        lblAvailablePoints.Text = xCheck.AvailablePoints.ToString()
        lblAvailableAmount.Text = xCheck.AvailableAmount.ToString()

        If xCheck.CardBlocked = VsLoy.NoYes.Yes Then
            Refuse("The card " & xMemberCardNo & " is blocked.")
            Return
        End If

        If xActionType = Module1.ActionType.Refund Then
            Dim xAmount As Decimal
            If Decimal.TryParse(xRefundAmt, xAmount) Then
                lblAmount.Text = xAmount.ToString()
                ' Example: with 100 ConversionPoints to 1 ConversionAmount, a refund amount of 2.5
                ' gives 2.5 * 100 / 1 = 250 points.
                txtPoints.Text = AmountToPoints(xAmount).ToString()
            End If
        End If

    End Sub

    ' Under Mono a blocking service call can wait until it times out for a reply that is handed on
    ' through the dialog's synchronization context, which the waiting thread never runs, so each
    ' call is made without it.
    Private Shared Function CallService(Of T)(ByVal zCall As Func(Of T)) As T
        Dim xSyncContext = Threading.SynchronizationContext.Current
        Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
        Try
            Return zCall()
        Finally
            ' This runs in Finally, so the dialog's context comes back even when the call throws.
            Threading.SynchronizationContext.SetSynchronizationContext(xSyncContext)
        End Try
    End Function

    ' Only closing is possible once the card cannot be used.
    Private Sub Refuse(ByVal zReason As String)
        lblMessage.Text = zReason
        txtPoints.Enabled = False
        btnOK.Enabled = False
    End Sub

    ' The conversion of the check's reply, one way and the other.
    Private Function PointsToAmount(ByVal zPoints As Decimal) As Decimal
        ' Example: 250 points at 1 ConversionAmount per 100 ConversionPoints gives 250 * 1 / 100 =
        ' 2.5. If ConversionPoints is 0, the Decimal division throws DivideByZeroException.
        Return zPoints * xCheck.ConversionAmount / xCheck.ConversionPoints
    End Function

    Private Function AmountToPoints(ByVal zAmount As Decimal) As Decimal
        ' This is the inverse: 2.5 * 100 / 1 = 250 points. If ConversionAmount is 0, the division
        ' throws instead.
        Return zAmount * xCheck.ConversionPoints / xCheck.ConversionAmount
    End Function

    Private Sub txtPoints_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtPoints.TextChanged
        Dim xPoints As Decimal
        ' Only Redeem shows a live amount. The xCheck guard keeps PointsToAmount from running
        ' after a failed check.
        If xActionType = Module1.ActionType.Redeem AndAlso xCheck IsNot Nothing Then
            If Decimal.TryParse(txtPoints.Text, xPoints) Then
                lblAmount.Text = PointsToAmount(xPoints).ToString()
            Else
                lblAmount.Text = ""
            End If
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click

        Dim xInvoiceAmount As Decimal
        Dim xPoints As Decimal
        Dim xAmount As Decimal

        If Not Decimal.TryParse(xInvoiceAmt, xInvoiceAmount) Then
            lblMessage.Text = "The invoice amount " & xInvoiceAmt & " is not a number."
            Return
        End If

        If xActionType = Module1.ActionType.Redeem Then
            If Not Decimal.TryParse(txtPoints.Text, xPoints) OrElse xPoints <= 0 Then
                lblMessage.Text = "Enter the points to redeem, a number above 0."
                Return
            End If
            ' The checks run in order: a number above 0, then no more than the points available,
            ' then an amount within the invoice. Example: with 2000 available, an invoice of 10
            ' and 100 points per 1, entering 1500 points passes the first two checks, but its
            ' amount of 15 exceeds 10.
            If xPoints > xCheck.AvailablePoints Then
                lblMessage.Text = "Only " & xCheck.AvailablePoints.ToString() & " points are available."
                Return
            End If
            xAmount = PointsToAmount(xPoints)
            If xAmount > xInvoiceAmount Then
                lblMessage.Text = "The amount " & xAmount.ToString() & " is above the invoice amount."
                Return
            End If
        Else
            ' Any nonzero refund amount is accepted, negative ones included, and its points come
            ' from the same conversion.
            If Not Decimal.TryParse(xRefundAmt, xAmount) OrElse xAmount = 0 Then
                lblMessage.Text = "The refund amount " & xRefundAmt & " is not a number other than 0."
                Return
            End If
            xPoints = AmountToPoints(xAmount)
        End If

        Dim xReply As String
        Try
            If xActionType = Module1.ActionType.Redeem Then
                ' Date.Now is read when the call runs, so the posting carries the click time, not
                ' the time the dialog opened.
                xReply = CallService(Function() xClient.vPOSPostRedeemPointsSvc(xContext, xMemberCardNo, xStoreId, xCheck.affiliation, xPoints, xAmount, xInvoiceNo, Date.Now, xInvoiceAmount))
            Else
                xReply = CallService(Function() xClient.vPOSPostRefundPointsSvc(xContext, xMemberCardNo, xStoreId, xCheck.affiliation, xPoints, xAmount, xInvoiceNo, Date.Now, xInvoiceAmount))
            End If
        Catch ex As Exception
            lblMessage.Text = ex.Message
            Return
        End Try

        ' The point-of-sale caller reads the outcome from this file once the dialog has closed.
        System.IO.File.WriteAllLines(System.IO.Path.Combine(xVposPath, xInvoiceNo & ".txt"), New String() {
            "Action=" & xActionType.ToString(),
            "CardNumber=" & xMemberCardNo,
            "Points=" & xPoints.ToString(),
            "Amount=" & xAmount.ToString(),
            "Response=" & xReply})

        ' This is reached only after both the post and the file write succeeded. The write
        ' replaces any earlier file for the same invoice number.
        MessageBox.Show(Me, xReply, Me.Text)
        ' When the form is shown modally, setting DialogResult closes it, which raises FormClosed.
        Me.DialogResult = DialogResult.OK

    End Sub

    Private Sub TrLoyalty_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        If xClient Is Nothing Then
            Return
        End If
        ' Calling Close on a faulted channel throws, so a faulted client is aborted instead.
        If xClient.State = System.ServiceModel.CommunicationState.Faulted Then
            xClient.Abort()
        Else
            xClient.Close()
        End If
    End Sub

End Class

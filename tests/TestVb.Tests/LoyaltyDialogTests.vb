Imports System.Windows.Forms
Imports TestVb.VsLoy

' What the loyalty dialog does, called through Utility as the point-of-sale program calls it,
' against the stand-in service.
<Collection("Stand-in")>
Public Class LoyaltyDialogTests
    Implements IDisposable

    Private ReadOnly xFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly xFile As String = IO.Path.Combine(xFolder, "INV1001.txt")
    ' What the dialog showed when staff left it.
    Private xMessage As String

    Public Sub New()
        IO.Directory.CreateDirectory(xFolder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.Directory.Delete(xFolder, True)
    End Sub

    ' A timer plays the staff: types the points (where given), presses OK where it can, closes the
    ' box with the service's reply, and presses Cancel where the dialog stayed open.
    Private Sub RunDialog(ByVal zActionType As Module1.ActionType, ByVal zCardNo As String, ByVal zInvoiceAmt As String, ByVal zPoints As String, ByVal zRefundAmt As String, Optional ByVal zCancel As Boolean = False)
        Dim xTimer As New Timer With {.Interval = 200}
        Dim xStarted As Boolean
        AddHandler xTimer.Tick,
            Sub()
                For Each xForm As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    Dim xDialog = TryCast(xForm, TrLoyalty)
                    If xDialog Is Nothing Then
                        xForm.Close()
                    ElseIf Not xStarted Then
                        xStarted = True
                        ' Clicked after this tick, since a timer does not tick again while its handler runs.
                        xDialog.BeginInvoke(
                            Sub()
                                If zPoints IsNot Nothing Then xDialog.Controls("txtPoints").Text = zPoints
                                If Not zCancel AndAlso xDialog.Controls("btnOK").Enabled Then CType(xDialog.Controls("btnOK"), Button).PerformClick()
                                xMessage = xDialog.Controls("lblMessage").Text
                                If xDialog.DialogResult = DialogResult.None Then CType(xDialog.Controls("btnCancel"), Button).PerformClick()
                            End Sub)
                    End If
                Next
            End Sub
        ' The dialog leaves its synchronization context on this thread, under which this test's own
        ' service calls could wait for a reply until they time out; it is put back afterwards.
        Dim xSyncContext = Threading.SynchronizationContext.Current
        xTimer.Start()
        Try
            Call New Utility().AxMemberLoyalty(zActionType, "en-us", "DAT", "tester", "DOMAIN", "proxy", "secret", "S001", zCardNo, "INV1001", zInvoiceAmt, xFolder, zRefundAmt)
        Finally
            xTimer.Dispose()
            Threading.SynchronizationContext.SetSynchronizationContext(xSyncContext)
        End Try
    End Sub

    Private Function AvailablePoints(ByVal zCardNo As String) As Decimal
        Using xClient As New LoyaltyMemberServiceClient()
            Return xClient.getMemberPoints(New CallContext(), zCardNo).AvailablePoints
        End Using
    End Function

    <Fact>
    Public Sub RedeemPostsThePointsAndLeavesTheOutcome()
        Dim xBefore = AvailablePoints("8800000001")
        RunDialog(Module1.ActionType.Redeem, "8800000001", "50.00", "1500", "0")

        Assert.Equal(xBefore - 1500D, AvailablePoints("8800000001"))
        Dim xLines = IO.File.ReadAllLines(xFile)
        Assert.Equal({"Action=Redeem", "CardNumber=8800000001", "Points=1500", "Amount=15"}, xLines.Take(4).ToArray())
        Assert.StartsWith("Response=Transaction INV1001", xLines(4))
    End Sub

    <Fact>
    Public Sub RefundGivesThePointsBackAndLeavesTheOutcome()
        Dim xBefore = AvailablePoints("8800000001")
        RunDialog(Module1.ActionType.Refund, "8800000001", "50.00", Nothing, "10")

        Assert.Equal(xBefore + 1000D, AvailablePoints("8800000001"))
        Dim xLines = IO.File.ReadAllLines(xFile)
        Assert.Equal({"Action=Refund", "CardNumber=8800000001", "Points=1000", "Amount=10"}, xLines.Take(4).ToArray())
    End Sub

    ' The card 8800000002 has 1600 points, worth 16.00; 8800000003 is blocked.
    <Theory>
    <InlineData(Module1.ActionType.Redeem, "8800000002", "50.00", "1601", "0", False, "Only 1600 points are available.")>
    <InlineData(Module1.ActionType.Redeem, "8800000002", "50.00", "0", "0", False, "a number above 0")>
    <InlineData(Module1.ActionType.Redeem, "8800000002", "10.00", "1500", "0", False, "above the invoice amount")>
    <InlineData(Module1.ActionType.Redeem, "8800000002", "fifty", "100", "0", False, "The invoice amount fifty is not a number.")>
    <InlineData(Module1.ActionType.Refund, "8800000002", "50.00", Nothing, "0", False, "refund amount")>
    <InlineData(Module1.ActionType.Redeem, "8800000003", "50.00", "100", "0", False, "The card 8800000003 is blocked.")>
    <InlineData(Module1.ActionType.Redeem, "8800009999", "50.00", "100", "0", False, "Unknown card number 8800009999.")>
    <InlineData(Module1.ActionType.Redeem, "8800000002", "50.00", "100", "0", True, "")>
    Public Sub RefusedOrCancelledPostsNothingAndWritesNoFile(ByVal zActionType As Module1.ActionType, ByVal zCardNo As String, ByVal zInvoiceAmt As String, ByVal zPoints As String, ByVal zRefundAmt As String, ByVal zCancel As Boolean, ByVal zMessage As String)
        RunDialog(zActionType, zCardNo, zInvoiceAmt, zPoints, zRefundAmt, zCancel)

        Assert.Contains(zMessage, xMessage)
        Assert.Equal(1600D, AvailablePoints("8800000002"))
        Assert.Equal(800D - 100D, AvailablePoints("8800000003"))
        Assert.False(IO.File.Exists(xFile))
    End Sub

End Class

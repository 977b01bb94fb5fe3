Imports System.Windows.Forms
Imports TestVb.VsLoy

' The jobs of the loyalty dialog, called through Utility as the point-of-sale program calls it,
' against the stand-in service.
<Collection("Stand-in")>
Public Class LoyaltyDialogTests
    Implements IDisposable

    Private Const CardNo As String = "8800000001"
    Private ReadOnly xFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly xFile As String = IO.Path.Combine(xFolder, "INV1001.txt")
    ' What the dialog showed when staff left it.
    Private xMessage As String
    ' The card's available points at the service before the dialog ran.
    Private ReadOnly xBefore As Decimal

    Public Sub New()
        IO.Directory.CreateDirectory(xFolder)
        xBefore = AvailablePoints()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.Directory.Delete(xFolder, True)
    End Sub

    ' A timer plays the staff: types the points (where given), presses OK, closes the box with the
    ' service's reply, and presses Cancel where the dialog stayed open.
    Private Sub RunDialog(ByVal zActionType As Module1.ActionType, ByVal zPoints As String, ByVal zRefundAmt As String, Optional ByVal zCancel As Boolean = False)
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
                                If Not zCancel Then CType(xDialog.Controls("btnOK"), Button).PerformClick()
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
            Call New Utility().AxMemberLoyalty(zActionType, "en-us", "DAT", "tester", "DOMAIN", "proxy", "secret", "S001", CardNo, "INV1001", "50.00", xFolder, zRefundAmt)
        Finally
            xTimer.Dispose()
            Threading.SynchronizationContext.SetSynchronizationContext(xSyncContext)
        End Try
    End Sub

    Private Function AvailablePoints() As Decimal
        Using xClient As New LoyaltyMemberServiceClient()
            Return xClient.getMemberPoints(New CallContext(), CardNo).AvailablePoints
        End Using
    End Function

    <Fact>
    Public Sub RedeemPostsThePointsAndLeavesTheOutcome()
        RunDialog(Module1.ActionType.Redeem, "1500", "0")

        Assert.Equal(xBefore - 1500D, AvailablePoints())
        Dim xLines = IO.File.ReadAllLines(xFile)
        Assert.Equal({"Action=Redeem", "CardNumber=" & CardNo, "Points=1500", "Amount=15"}, xLines.Take(4).ToArray())
        Assert.StartsWith("Response=Transaction INV1001", xLines(4))
    End Sub

    <Fact>
    Public Sub RefundGivesThePointsBackAndLeavesTheOutcome()
        RunDialog(Module1.ActionType.Refund, Nothing, "10")

        Assert.Equal(xBefore + 1000D, AvailablePoints())
        Dim xLines = IO.File.ReadAllLines(xFile)
        Assert.Equal({"Action=Refund", "CardNumber=" & CardNo, "Points=1000", "Amount=10"}, xLines.Take(4).ToArray())
    End Sub

    <Theory>
    <InlineData(Module1.ActionType.Redeem, 1, "0", False, " points are available")>
    <InlineData(Module1.ActionType.Refund, Nothing, "0", False, "refund amount")>
    <InlineData(Module1.ActionType.Redeem, -1, "0", True, "")>
    Public Sub RefusedOrCancelledPostsNothingAndWritesNoFile(ByVal zActionType As Module1.ActionType, ByVal zAboveAvailable As Integer?, ByVal zRefundAmt As String, ByVal zCancel As Boolean, ByVal zMessage As String)
        RunDialog(zActionType, If(zAboveAvailable.HasValue, (xBefore + zAboveAvailable.Value).ToString(), Nothing), zRefundAmt, zCancel)

        Assert.Contains(zMessage, xMessage)
        Assert.Equal(xBefore, AvailablePoints())
        Assert.False(IO.File.Exists(xFile))
    End Sub

End Class

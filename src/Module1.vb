Public Module Module1

    ''' <summary>
    ''' What the point-of-sale caller asks the loyalty dialog to post: one value for each posting
    ''' that the service offers (vPOSPostRedeemPointsSvc, vPOSPostRefundPointsSvc).
    ''' </summary>
    Public Enum ActionType
        Redeem
        Refund
    End Enum

End Module

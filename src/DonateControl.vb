''' <summary>
''' Stand-in for the donation (payment) link on the Settings tab: it only shows the donate picture.
''' No payment service, address or click action is rebuilt.
''' </summary>
Public Class DonateControl
    Inherits UserControl

    Public Sub New()
        BackgroundImage = My.Resources.PayPalDonateNow2
        BackgroundImageLayout = ImageLayout.Zoom
    End Sub
End Class

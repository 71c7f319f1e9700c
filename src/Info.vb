''' <summary>
''' Info-Fenster : Programmname und Version
''' </summary>
Public Class Info

    Private Sub Info_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Label_Produkt.Text = My.Application.Info.ProductName
        Label_Version.Text = "Version " & My.Settings.Version
    End Sub

End Class

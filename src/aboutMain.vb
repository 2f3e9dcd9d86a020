''' <summary>
''' About dialog that fills its product-name and version labels from assembly info on load; the OK
''' button closes it.
''' </summary>
Public NotInheritable Class aboutMain

    Private Sub aboutMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Nastaveni verze a nazvu aplikace
        lblProductName.Text = My.Application.Info.ProductName
        ' The version text is aplikVerze followed directly by the full four-part assembly version,
        ' with no separator added.
        lblVersion.Text = aplikVerze & My.Application.Info.Version.ToString
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class

''' <summary>
''' Trades an e-mail address for a free license key from the web service. A blank address is refused
''' before any call. A returned key is put in License_Key before SaveSetting writes that field to
''' Settings.xml, while an error is shown after "FreeLicense-" and leaves the form open.
''' </summary>
Public Class frmFreeLicense

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click

        If txtEmail.Text.Trim() = "" Then
            MsgBox("E-mail address cannot be empty.", MsgBoxStyle.Exclamation, "ZIPCodeWorld Message")
            Exit Sub
        End If

        Dim webService As New ZIPCodeWorldUS_WebService.ZIPCodeWorldUS_WebService()

        Try
            License_Key = webService.FreeLicense(txtEmail.Text)
            [Global].SaveSetting()
            Close()

        Catch excError As Exception

            MsgBox("FreeLicense-" + excError.Message, MsgBoxStyle.Exclamation, "ZIPCodeWorld Message")
        End Try
    End Sub

End Class

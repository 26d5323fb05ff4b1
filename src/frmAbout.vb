''' <summary>
''' Shows the software and company names that the caller sets in its two public fields; the OK
''' button closes it.
''' </summary>
Public Class frmAbout

    ' Set by the caller before ShowDialog.
    Public strSoftwareName As String
    Public strCompanyName As String

    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles Me.Load

        lblSoftwareName.Text = strSoftwareName
        lblCompanyName.Text = strCompanyName

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        Me.Close()

    End Sub

End Class

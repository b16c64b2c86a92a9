' Fills the About box from the assembly's application info when the form loads and closes it when
' OK is clicked.
Imports System.IO

Public NotInheritable Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the title of the form.
        Dim applicationTitle As String
        ' An empty Title falls back to the assembly name, with any extension removed by
        ' GetFileNameWithoutExtension.
        If My.Application.Info.Title <> "" Then
            applicationTitle = My.Application.Info.Title
        Else
            applicationTitle = Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        ' The resolved title feeds only the window caption; the product label below reads
        ' ProductName separately.
        Me.Text = String.Format("About {0}", applicationTitle)
        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
    End Sub

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub


    Private Sub KryptonPanel1_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles KryptonPanel1.Paint
    End Sub

    Private Sub KryptonCheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
End Class

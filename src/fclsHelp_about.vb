''' <summary>
''' Shows the running program's product name and version, read from Application when the form loads,
''' and closes itself when OK is clicked.
''' </summary>
Public Class fclsHelp_about

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub fclsHelp_about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblProductName.Text = Application.ProductName
        lblVersion.Text = "Version " & Application.ProductVersion
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

End Class

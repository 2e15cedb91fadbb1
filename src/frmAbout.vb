Public Class frmAbout

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'The name and version come from the program's assembly.
        Dim name As System.Reflection.AssemblyName = GetType(frmAbout).Assembly.GetName()
        lblTitle.Text = name.Name
        lblVersion.Text = "Version " & name.Version.ToString()
    End Sub

End Class

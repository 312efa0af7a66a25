Public Class Form1

    Public Sub New()
        ' The base Form constructor runs before InitializeComponent sets the title.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class

Public Class Splash

    ''' <summary>
    ''' Only the designer layout; nothing further happens at startup.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class

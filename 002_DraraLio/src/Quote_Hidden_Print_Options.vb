''' <summary>
''' Constructs the class, running its component initialization when each instance is created.
''' </summary>
Public Class Quote_Hidden_Print_Options

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

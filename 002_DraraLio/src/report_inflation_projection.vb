Public Class report_inflation_projection


    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' Runs InitializeComponent first, so the report is built before the container owns it.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class

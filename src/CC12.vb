' Runs the partial class's component initialization whenever an instance is created.
Partial Public Class CC12

    ''' <summary>
    ''' Component setup is delegated to InitializeComponent, defined in another part.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class

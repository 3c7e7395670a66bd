Public Class RPrint4ISCHPlus

    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()
    End Sub

End Class

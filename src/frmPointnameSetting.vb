' Construction only calls InitializeComponent; the hasRows flag starts False.
Partial Public Class frmPointnameSetting
    Dim hasRows As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

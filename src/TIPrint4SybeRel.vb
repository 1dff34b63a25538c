''' <summary>
''' Builds its components at construction, after the base class initializes.
''' </summary>
Public Class TIPrint4SybeRel

    Public Sub New()
        ' Visual Basic requires MyBase.New first, so InitializeComponent runs afterward.
        MyBase.New()
        InitializeComponent()
    End Sub

End Class

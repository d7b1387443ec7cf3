' Stand-in for DotNetBar's LabelX: a label that widens to show its whole text on one line.
Public Class LabelX
    Inherits Label

    Public ReadOnly Property BackgroundStyle As New StyleSettings

    Public Sub New()
        AutoSize = True
        MinimumSize = New Size(0, 23)
        TextAlign = ContentAlignment.MiddleLeft
    End Sub
End Class

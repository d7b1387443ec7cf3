' Stand-in for DotNetBar's GroupPanel: its Text is a caption above a content area that holds the
' controls added to it, at their own positions.
Namespace Controls
    Public Class GroupPanel
        Inherits Panel

        Private ReadOnly caption As New Label With {.Dock = DockStyle.Top, .Visible = False}
        Private ReadOnly content As New Panel With {.Dock = DockStyle.Fill}

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New StyleSettings
        Public ReadOnly Property StyleMouseDown As New StyleSettings
        Public ReadOnly Property StyleMouseOver As New StyleSettings

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
            MyBase.Controls.Add(content)
            MyBase.Controls.Add(caption)
        End Sub

        Public Shadows ReadOnly Property Controls As ControlCollection
            Get
                Return content.Controls
            End Get
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            caption.Text = Text
            caption.Visible = Text <> ""
            MyBase.OnTextChanged(e)
        End Sub
    End Class
End Namespace

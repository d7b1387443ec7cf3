' Stand-in for DotNetBar's TextBoxX: a text box that shows its WatermarkText greyed while empty.
Namespace Controls
    ''' <summary>
    ''' A grey label shows WatermarkText while the box is empty; clicking it focuses the box.
    ''' </summary>
    Public Class TextBoxX
        Inherits TextBox

        Private ReadOnly watermark As New Label With {.ForeColor = SystemColors.GrayText, .AutoSize = True}

        Public ReadOnly Property Border As New StyleSettings

        Public Sub New()
            MyBase.Controls.Add(watermark)
            AddHandler watermark.Click, Sub() Focus()
        End Sub

        Public Property WatermarkText As String
            Get
                Return watermark.Text
            End Get
            Set(ByVal value As String)
                watermark.Text = value
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            watermark.Visible = Text = ""
            MyBase.OnTextChanged(e)
        End Sub
    End Class
End Namespace

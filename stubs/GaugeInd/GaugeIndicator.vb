' Stand-in for the GaugeInd gauge library, which no registry serves: a bar gauge
' with only the members that UserControl1's designer parts set.
Namespace GaugeInd

    Public Class GaugeIndicator
        Inherits Control

        Private m_value As Integer

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        'Colour of the empty gauge.
        Public Property BackColorG As Color

        'Colour of the filled part.
        Public Property ForeColorG As Color

        'True fills from the left, False from the bottom.
        Public Property Horizontal As Boolean

        'The filled part, in percent of the gauge's length.
        Public Property Value As Integer
            Get
                Return m_value
            End Get
            Set(ByVal value As Integer)
                m_value = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using back As New SolidBrush(BackColorG), fore As New SolidBrush(ForeColorG)
                e.Graphics.FillRectangle(back, ClientRectangle)
                If Horizontal Then
                    e.Graphics.FillRectangle(fore, 0, 0, Width * m_value \ 100, Height)
                Else
                    Dim filled As Integer = Height * m_value \ 100
                    e.Graphics.FillRectangle(fore, 0, Height - filled, Width, filled)
                End If
            End Using
        End Sub
    End Class

End Namespace

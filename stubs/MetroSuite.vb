' Stand-in for MetroSuite.MetroLabel, an outside control library that no registry serves:
' a Label that, with hover mode on, shows ForeColorHover while the mouse is over it.
Namespace MetroSuite
    Public Class MetroLabel
        Inherits System.Windows.Forms.Label

        Public Property ForeColorNormal As System.Drawing.Color
        Public Property ForeColorHover As System.Drawing.Color
        Public Property UseHoverMode As Boolean

        Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
            MyBase.OnMouseEnter(e)
            If UseHoverMode Then ForeColor = ForeColorHover
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            MyBase.OnMouseLeave(e)
            If UseHoverMode Then ForeColor = ForeColorNormal
        End Sub
    End Class
End Namespace

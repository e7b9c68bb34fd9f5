' Stand-in for the Shockwave Flash ActiveX control (AxShockwaveFlashObjects), which no longer
' exists. It fetches and plays nothing: it keeps the movie address it is given and draws it as text.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace AxShockwaveFlashObjects

    Public Class AxShockwaveFlash
        Inherits Control
        Implements ISupportInitialize

        Private currentMovie As String = ""

        Public Sub New()
            BackColor = Color.Black
            ForeColor = Color.White
        End Sub

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property OcxState As AxHost.State

        Public Property Movie As String
            Get
                Return currentMovie
            End Get
            Set(ByVal value As String)
                currentMovie = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, currentMovie, Font, ClientRectangle, ForeColor, TextFormatFlags.WordBreak Or TextFormatFlags.NoPrefix)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

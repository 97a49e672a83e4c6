' Stand-in for Adobe's PDF ActiveX control (AxAcroPDFLib.AxAcroPDF), which needs COM and Adobe
' Reader and can't be had here. It renders no PDF: it only shows which file it holds ("none" for
' none), so that the letter dialogs can run.
Namespace AxAcroPDFLib

    Public Class AxAcroPDF
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private _src As String = "none"

        Public Property src() As String
            Get
                Return _src
            End Get
            Set(ByVal value As String)
                _src = value
                Text = value
                Invalidate()
            End Set
        End Property

        Public Property OcxState() As AxHost.State

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, _src, Font, ClientRectangle, ForeColor)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

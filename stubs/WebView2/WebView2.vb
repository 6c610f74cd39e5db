' Stand-in for the Edge browser control (Microsoft.Web.WebView2), which cannot run under Mono.
' It loads no page and runs no JavaScript: it keeps the address and the muted state and shows
' both, so that a look at the window tells what is loaded and whether it is muted.
Imports System.ComponentModel
Imports System.Threading.Tasks

Namespace Microsoft.Web.WebView2.Core

    Public Class CoreWebView2
        Private ReadOnly owner As Control
        Private muted As Boolean

        Friend Sub New(owner As Control)
            Me.owner = owner
        End Sub

        Public Property IsMuted As Boolean
            Get
                Return muted
            End Get
            Set(value As Boolean)
                muted = value
                owner.Invalidate()
            End Set
        End Property

        Public Function ExecuteScriptAsync(javaScript As String) As Task(Of String)
            ' Always completes with Nothing and runs no script, unlike WebView2, which returns the
            ' script's result as a JSON string.
            Return Task.FromResult(Of String)(Nothing)
        End Function
    End Class

    Public Class CoreWebView2NavigationStartingEventArgs
        Inherits EventArgs
    End Class

    Public Class CoreWebView2NavigationCompletedEventArgs
        Inherits EventArgs
    End Class

End Namespace

Namespace Microsoft.Web.WebView2.WinForms

    Public Class WebView2
        Inherits Control
        Implements ISupportInitialize

        Private address As Uri

        Public Sub New()
            CoreWebView2 = New Core.CoreWebView2(Me)
        End Sub

        Public ReadOnly Property CoreWebView2 As Core.CoreWebView2
        Public Property AllowExternalDrop As Boolean
        Public Property CreationProperties As Object
        Public Property DefaultBackgroundColor As Color
        Public Property ZoomFactor As Double

        Public Event NavigationStarting As EventHandler(Of Core.CoreWebView2NavigationStartingEventArgs)
        Public Event NavigationCompleted As EventHandler(Of Core.CoreWebView2NavigationCompletedEventArgs)

        Public Property Source As Uri
            Get
                Return address
            End Get
            Set(value As Uri)
                address = value
                Invalidate()
                ' Both events fire at once and no page loads, unlike WebView2, which raises them
                ' as an asynchronous navigation proceeds.
                RaiseEvent NavigationStarting(Me, New Core.CoreWebView2NavigationStartingEventArgs())
                RaiseEvent NavigationCompleted(Me, New Core.CoreWebView2NavigationCompletedEventArgs())
            End Set
        End Property

        Public Function ExecuteScriptAsync(script As String) As Task(Of String)
            Return CoreWebView2.ExecuteScriptAsync(script)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(DefaultBackgroundColor)
            Dim text As String = "WebView2 stand-in" & vbCrLf & If(address Is Nothing, "", address.ToString()) & vbCrLf &
                If(CoreWebView2.IsMuted, "Audio: muted", "Audio: on")
            TextRenderer.DrawText(e.Graphics, text, Font, ClientRectangle, ForeColor, TextFormatFlags.WordBreak)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

' Stand-in for the WebView2 control (Microsoft.Web.WebView2), used where the Edge WebView2 runtime
' that the real control renders with is missing. It renders and fetches nothing: it keeps the
' address and the back/forward history, raises NavigationCompleted, and paints the address.
Namespace Global.Microsoft.Web.WebView2.Core

    ''' <summary>
    ''' Carries no data in this stub, unlike the real event args, which report IsSuccess and
    ''' WebErrorStatus for the navigation.
    ''' </summary>
    Public Class CoreWebView2NavigationCompletedEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>The browser core that a WebView2 control hands out once it has initialized.</summary>
    Public Class CoreWebView2
        Private ReadOnly owner As WinForms.WebView2

        Friend Sub New(owner As WinForms.WebView2)
            Me.owner = owner
        End Sub

        Public Sub Navigate(uri As String)
            Dim target As Uri = Nothing
            If Not System.Uri.TryCreate(uri, UriKind.Absolute, target) Then
                Throw New ArgumentException("The value is not an absolute URI: " & uri, NameOf(uri))
            End If
            owner.Visit(target)
        End Sub
    End Class

End Namespace

Namespace Global.Microsoft.Web.WebView2.WinForms

    Public Class WebView2
        Inherits Control
        Implements ISupportInitialize

        Private initializing As Boolean
        Private ReadOnly history As New List(Of Uri)
        Private current As Integer = -1
        Private _source As Uri
        Private browserCore As Core.CoreWebView2

        ''' <summary>
        ''' AllowExternalDrop, CreationProperties and ZoomFactor are only stored in this stub;
        ''' nothing reads them, whereas the real control applies them to the browser it hosts.
        ''' </summary>
        Public Property AllowExternalDrop As Boolean
        Public Property CreationProperties As Object
        Public Property DefaultBackgroundColor As Color = Color.White
        Public Property ZoomFactor As Double = 1.0
        ''' <summary>Nothing until the control has initialized, some time after Source is set.</summary>
        Public ReadOnly Property CoreWebView2 As Core.CoreWebView2
            Get
                Return browserCore
            End Get
        End Property

        Public Event NavigationCompleted As EventHandler(Of Core.CoreWebView2NavigationCompletedEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property Source As Uri
            Get
                Return _source
            End Get
            Set(value As Uri)
                If CoreWebView2 IsNot Nothing Then
                    CoreWebView2.Navigate(value.AbsoluteUri)
                Else
                    _source = value
                    StartInitialization()
                End If
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            StartInitialization()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            StartInitialization()
        End Sub

        ''' <summary>Like the real control, initializes on the UI thread once it has a window and a Source.</summary>
        Private Sub StartInitialization()
            If initializing OrElse _source Is Nothing OrElse Not IsHandleCreated Then Return
            BeginInvoke(Sub()
                            If CoreWebView2 IsNot Nothing OrElse IsDisposed Then Return
                            browserCore = New Core.CoreWebView2(Me)
                            Visit(_source)
                        End Sub)
        End Sub

        Friend Sub Visit(target As Uri)
            history.RemoveRange(current + 1, history.Count - current - 1)
            history.Add(target)
            current += 1
            Display(current)
        End Sub

        Public Sub GoBack()
            If current > 0 Then Display(current - 1)
        End Sub

        Public Sub GoForward()
            If current < history.Count - 1 Then Display(current + 1)
        End Sub

        Public Sub Reload()
            If current >= 0 Then Display(current)
        End Sub

        ''' <summary>
        ''' Unlike the real control, nothing is fetched or rendered here: Source and the history
        ''' change at once, and OnPaint shows only the address as text.
        ''' </summary>
        Private Sub Display(index As Integer)
            current = index
            _source = history(index)
            Invalidate()
            BeginInvoke(Sub()
                            If Not IsDisposed Then RaiseEvent NavigationCompleted(Me, New Core.CoreWebView2NavigationCompletedEventArgs())
                        End Sub)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(DefaultBackgroundColor)
            If _source IsNot Nothing Then
                TextRenderer.DrawText(e.Graphics, _source.AbsoluteUri, Font, ClientRectangle, ForeColor,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
        End Sub
    End Class

End Namespace

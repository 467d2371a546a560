' Stand-in for the Shockwave Flash ActiveX control (Flash.ocx and its AxHost wrapper). Flash
' Player is a Windows COM renderer that can't be had here, so this control plays no movie: it
' shows the movie file's name and whether the movie stands on. Each movie is taken as a toggle:
' Play() flips it, and a click flips it and sends FSCommand "end" when it turns on and "fin"
' when it turns off. Only the members that the forms use are here.
Imports System.ComponentModel

Namespace AxShockwaveFlashObjects

    Public Class _IShockwaveFlashEvents_FSCommandEvent
        Public command As String
        Public args As String

        Public Sub New(ByVal command As String, ByVal args As String)
            Me.command = command
            Me.args = args
        End Sub
    End Class

    Public Delegate Sub _IShockwaveFlashEvents_FSCommandEventHandler(ByVal sender As Object, ByVal e As _IShockwaveFlashEvents_FSCommandEvent)

    Public Class AxShockwaveFlash
        Inherits Control
        Implements ISupportInitialize

        Private isOn As Boolean

        Public Event FSCommand As _IShockwaveFlashEvents_FSCommandEventHandler

        Public Property OcxState As AxHost.State
        Public Property ContainingControl As ContainerControl

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Keeps the movie's file name as the control's text and puts the movie back to its start.
        ''' </summary>
        Public Sub LoadMovie(ByVal layer As Integer, ByVal url As String)
            Text = url.Substring(url.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
            isOn = False
            Invalidate()
        End Sub

        ''' <summary>
        ''' Plays the movie on from where it stands, which flips it between off and on.
        ''' </summary>
        Public Sub Play()
            isOn = Not isOn
            Invalidate()
        End Sub

        ''' <summary>
        ''' The click has already given the control focus, so the form's Enter handler has run;
        ''' the click then flips the movie and sends its command.
        ''' </summary>
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Play()
            RaiseEvent FSCommand(Me, New _IShockwaveFlashEvents_FSCommandEvent("", If(isOn, "end", "fin")))
        End Sub

        ''' <summary>
        ''' An Enter handler that opens the next screen disposes this control inside its own
        ''' mouse-down, and Mono then throws ObjectDisposedException: that click ends quietly.
        ''' </summary>
        Protected Overrides Sub WndProc(ByRef m As Message)
            Try
                MyBase.WndProc(m)
            Catch ex As ObjectDisposedException When IsDisposed
            End Try
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.Clear(If(isOn, SystemColors.Highlight, SystemColors.Control))
            ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, If(isOn, SystemColors.HighlightText, SystemColors.ControlText))
        End Sub
    End Class
End Namespace

' A TextBox that switches its background between two settable colours as focus arrives and leaves,
' and selects from the start of the text on focus. Mouse clicks paint it yellow and are passed on
' through its own MyTextBox_MClick event.
Imports System.Windows.Forms

Public Class MyTextBox
    Inherits System.Windows.Forms.TextBox
    Public Event MyTextBox_MClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    Private m_gotfocuscolor As System.Drawing.Color = Color.Yellow
    Private m_lostfocuscolor As System.Drawing.Color = Color.White

    ''' <summary>
    ''' Runs on each mouse click on this control. Sender's members are resolved at run time, and
    ''' subscribers are notified only after the colour change.
    ''' </summary>
    Private Sub MyTextBox_Enter(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        sender.BackColor = Color.Yellow
        If sender.ToString.Trim = "" Then
            sender.SelectionStart = 0
        End If
        RaiseEvent MyTextBox_MClick(sender, e)
    End Sub

    Public Property GotFocusColor() As System.Drawing.Color
        Get
            Return m_gotfocuscolor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            m_gotfocuscolor = Value
        End Set
    End Property


    Public Property LostFocusColor() As System.Drawing.Color
        Get
            Return m_lostfocuscolor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            m_lostfocuscolor = Value
        End Set
    End Property

    Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
        ' The colour is set before the base call, so GotFocus handlers already see the focused
        ' colour.
        Me.BackColor = GotFocusColor
        Me.SelectionStart = 0
        Me.SelectionLength = Me.MaxLength
        MyBase.OnGotFocus(e)
    End Sub

    Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
        ' The base call comes last, so LostFocus handlers see the restored colour.
        Me.BackColor = LostFocusColor
        MyBase.OnLostFocus(e)
    End Sub
End Class

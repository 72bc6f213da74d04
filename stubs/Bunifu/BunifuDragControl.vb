' A stand-in for Bunifu.Framework.UI.BunifuDragControl, written for this project from its callers
' (Form2.Designer.vb): a drag with the left mouse button on TargetControl moves the form that it is
' on, along the axes that Horizontal and Vertical allow.
Namespace Bunifu.Framework.UI
    Public Class BunifuDragControl
        Inherits System.ComponentModel.Component

        Private _target As Control
        Private _grip As Point

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        ' Kept as the designer sets it; the form that holds TargetControl is what moves.
        Public Property Fixed As Boolean
        Public Property Horizontal As Boolean
        Public Property Vertical As Boolean

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                _target = value
                AddHandler _target.MouseDown, AddressOf Target_MouseDown
                AddHandler _target.MouseMove, AddressOf Target_MouseMove
            End Set
        End Property

        Private Sub Target_MouseDown(sender As Object, e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then
                Dim form = _target.FindForm()
                _grip = New Point(Cursor.Position.X - form.Left, Cursor.Position.Y - form.Top)
            End If
        End Sub

        Private Sub Target_MouseMove(sender As Object, e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then
                Dim form = _target.FindForm()
                If Horizontal Then form.Left = Cursor.Position.X - _grip.X
                If Vertical Then form.Top = Cursor.Position.Y - _grip.Y
            End If
        End Sub
    End Class
End Namespace

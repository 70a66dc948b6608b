' Closes the window from a button and lets a mouse press drag it.
Imports System.Windows

Partial Public Class MainWindow
    Inherits System.Windows.Window

    Private Sub btnExit_Click(sender As Object, e As RoutedEventArgs)
        Me.Close()
    End Sub

    Private Sub WindowLeftMouseDown(sender As Object, e As Input.MouseButtonEventArgs)
        ' DragMove throws unless the left mouse button is held down.
        Me.DragMove()
    End Sub
End Class

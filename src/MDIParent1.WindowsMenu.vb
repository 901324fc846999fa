Option Explicit On
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.IO.StreamWriter

Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    '@Menu-Window-Cascade
    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CascadeToolStripMenuItem.Click
        'Use the LayoutMdi method
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub
    '@Menu-Window-TileVertical
    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileVerticalToolStripMenuItem.Click
        'Use the LayoutMdi method
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub
    '@Menu-Window-TileHorizontal
    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        'Use the LayoutMdi method
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub
    '@Menu-Window
    Private Sub WindowsMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WindowsMenu.Click
    End Sub

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmТабель
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base Form releases its window handle and child controls even
        ' if disposing the component container throws.
        Try
            ' The container is touched only when disposing is True. That is the call from
            ' Dispose(), not from the finalizer, where other managed objects may already have been
            ' finalized. The Nothing check covers a form whose designer added no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This has to run last so that components held in the container are released while the
            ' form still exists.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents s8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s32 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class

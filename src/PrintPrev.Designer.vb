<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintPrev
    Inherits System.Windows.Forms.PrintPreviewDialog

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PrintDocp1 = New System.Drawing.Printing.PrintDocument
        '
        'PrintPrev
        '
        Me.ClientSize = New System.Drawing.Size(600, 700)
        Me.Document = Me.PrintDocp1
        Me.Name = "PrintPrev"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Preview"

    End Sub
    Friend WithEvents PrintDocp1 As System.Drawing.Printing.PrintDocument
End Class

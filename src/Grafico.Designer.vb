<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Grafico
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.picGrafico = New System.Windows.Forms.PictureBox
        CType(Me.picGrafico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picGrafico
        '
        Me.picGrafico.Location = New System.Drawing.Point(20, 20)
        Me.picGrafico.Name = "picGrafico"
        Me.picGrafico.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picGrafico.TabStop = False
        '
        'Grafico
        '
        Me.AutoScroll = True
        Me.Controls.Add(Me.picGrafico)
        Me.Name = "Grafico"
        CType(Me.picGrafico, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picGrafico As System.Windows.Forms.PictureBox

End Class

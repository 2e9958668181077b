<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.ArraySort = New System.Windows.Forms.Button()
        Me.EredetiKi = New System.Windows.Forms.Label()
        Me.RendezettKi = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ArraySort
        '
        Me.ArraySort.Location = New System.Drawing.Point(15, 10)
        Me.ArraySort.Name = "ArraySort"
        Me.ArraySort.Size = New System.Drawing.Size(62, 23)
        Me.ArraySort.TabIndex = 0
        Me.ArraySort.Text = "Rendez"
        Me.ArraySort.UseVisualStyleBackColor = True
        '
        'EredetiKi
        '
        Me.EredetiKi.AutoSize = True
        Me.EredetiKi.Location = New System.Drawing.Point(20, 50)
        Me.EredetiKi.Name = "EredetiKi"
        Me.EredetiKi.Size = New System.Drawing.Size(0, 13)
        Me.EredetiKi.TabIndex = 1
        '
        'RendezettKi
        '
        Me.RendezettKi.AutoSize = True
        Me.RendezettKi.Location = New System.Drawing.Point(165, 50)
        Me.RendezettKi.Name = "RendezettKi"
        Me.RendezettKi.Size = New System.Drawing.Size(0, 13)
        Me.RendezettKi.TabIndex = 2
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.RendezettKi)
        Me.Controls.Add(Me.EredetiKi)
        Me.Controls.Add(Me.ArraySort)
        Me.Name = "Form1"
        Me.Text = "Rendezés az ArraySort-tal"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ArraySort As System.Windows.Forms.Button
    Friend WithEvents EredetiKi As System.Windows.Forms.Label
    Friend WithEvents RendezettKi As System.Windows.Forms.Label

End Class

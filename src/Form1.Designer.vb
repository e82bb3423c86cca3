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
        Me.Add = New System.Windows.Forms.Button()
        Me.Subtract = New System.Windows.Forms.Button()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Text3 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Add
        '
        Me.Add.Location = New System.Drawing.Point(431, 110)
        Me.Add.Name = "Add"
        Me.Add.Size = New System.Drawing.Size(40, 25)
        Me.Add.TabIndex = 0
        Me.Add.Text = "+"
        Me.Add.UseVisualStyleBackColor = True
        '
        'Subtract
        '
        Me.Subtract.Location = New System.Drawing.Point(431, 141)
        Me.Subtract.Name = "Subtract"
        Me.Subtract.Size = New System.Drawing.Size(40, 25)
        Me.Subtract.TabIndex = 1
        Me.Subtract.Text = "-"
        Me.Subtract.UseVisualStyleBackColor = True
        '
        'Text1
        '
        Me.Text1.BackColor = System.Drawing.Color.Red
        Me.Text1.Location = New System.Drawing.Point(135, 65)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(100, 20)
        Me.Text1.TabIndex = 3
        '
        'Text2
        '
        Me.Text2.BackColor = System.Drawing.Color.Red
        Me.Text2.Location = New System.Drawing.Point(135, 100)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(100, 20)
        Me.Text2.TabIndex = 4
        '
        'Text3
        '
        Me.Text3.BackColor = System.Drawing.Color.Red
        Me.Text3.Location = New System.Drawing.Point(135, 141)
        Me.Text3.Name = "Text3"
        Me.Text3.ReadOnly = True
        Me.Text3.Size = New System.Drawing.Size(100, 20)
        Me.Text3.TabIndex = 5
        Me.Text3.UseSystemPasswordChar = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Red
        Me.ClientSize = New System.Drawing.Size(492, 266)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Subtract)
        Me.Controls.Add(Me.Add)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Name = "Form1"
        Me.Opacity = 0.75R
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Add As System.Windows.Forms.Button
    Friend WithEvents Subtract As System.Windows.Forms.Button
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Text2 As System.Windows.Forms.TextBox
    Public WithEvents Text3 As System.Windows.Forms.TextBox

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fCrystD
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.tbCrystD = New System.Windows.Forms.TextBox
        Me.butOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Crystal D / A"
        '
        'tbCrystD
        '
        Me.tbCrystD.Location = New System.Drawing.Point(128, 15)
        Me.tbCrystD.Name = "tbCrystD"
        Me.tbCrystD.Size = New System.Drawing.Size(100, 23)
        Me.tbCrystD.TabIndex = 1
        Me.tbCrystD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'butOK
        '
        Me.butOK.Location = New System.Drawing.Point(61, 50)
        Me.butOK.Name = "butOK"
        Me.butOK.Size = New System.Drawing.Size(134, 28)
        Me.butOK.TabIndex = 2
        Me.butOK.Text = "OK"
        Me.butOK.UseVisualStyleBackColor = True
        '
        'fCrystD
        '
        Me.AcceptButton = Me.butOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(256, 90)
        Me.Controls.Add(Me.butOK)
        Me.Controls.Add(Me.tbCrystD)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "fCrystD"
        Me.Text = "Crystal D"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbCrystD As System.Windows.Forms.TextBox
    Friend WithEvents butOK As System.Windows.Forms.Button

End Class

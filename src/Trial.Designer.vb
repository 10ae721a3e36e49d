<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Trial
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Continuebt = New System.Windows.Forms.Button()
        Me.Exitbt = New System.Windows.Forms.Button()
        Me.buybt = New System.Windows.Forms.Button()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(223, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(302, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Thank you for trying Ticker."
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkArea = New System.Windows.Forms.LinkArea(52, 38)
        Me.LinkLabel1.Location = New System.Drawing.Point(77, 58)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(599, 17)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "It is advised you move the Taskbar to the side (see http://support.microsoft.com/" & _
    "kb/253679) as the ticker will overlay it. "
        Me.LinkLabel1.UseCompatibleTextRendering = True
        '
        'Continuebt
        '
        Me.Continuebt.Location = New System.Drawing.Point(113, 111)
        Me.Continuebt.Name = "Continuebt"
        Me.Continuebt.Size = New System.Drawing.Size(200, 40)
        Me.Continuebt.TabIndex = 3
        Me.Continuebt.Text = "Continue"
        Me.Continuebt.UseVisualStyleBackColor = True
        '
        'Exitbt
        '
        Me.Exitbt.Location = New System.Drawing.Point(525, 111)
        Me.Exitbt.Name = "Exitbt"
        Me.Exitbt.Size = New System.Drawing.Size(75, 40)
        Me.Exitbt.TabIndex = 4
        Me.Exitbt.Text = "Exit"
        Me.Exitbt.UseVisualStyleBackColor = True
        '
        'buybt
        '
        Me.buybt.Location = New System.Drawing.Point(319, 111)
        Me.buybt.Name = "buybt"
        Me.buybt.Size = New System.Drawing.Size(200, 40)
        Me.buybt.TabIndex = 5
        Me.buybt.Text = "Buy Full Version"
        Me.buybt.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkArea = New System.Windows.Forms.LinkArea(72, 34)
        Me.LinkLabel2.Location = New System.Drawing.Point(48, 175)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(665, 20)
        Me.LinkLabel2.TabIndex = 6
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "The full copy of Ticker without the Demo messages can be purchased from http://ww" & _
    "w.buy.example/item/77746/"
        Me.LinkLabel2.UseCompatibleTextRendering = True
        '
        'Trial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(751, 216)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.buybt)
        Me.Controls.Add(Me.Exitbt)
        Me.Controls.Add(Me.Continuebt)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Trial"
        Me.ShowIcon = False
        Me.Text = "Ticker Demo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Continuebt As System.Windows.Forms.Button
    Friend WithEvents Exitbt As System.Windows.Forms.Button
    Friend WithEvents buybt As System.Windows.Forms.Button
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
End Class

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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.destinationtb = New System.Windows.Forms.TextBox()
        Me.sourcetb = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CalculateBtn = New System.Windows.Forms.Button()
        Me.commandtb = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Argumentstb = New System.Windows.Forms.TextBox()
        Me.asciilbl = New System.Windows.Forms.TextBox()
        Me.hexlbl = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(116, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "#|"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(198, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "|"
        '
        'destinationtb
        '
        Me.destinationtb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.destinationtb.Location = New System.Drawing.Point(133, 50)
        Me.destinationtb.Name = "destinationtb"
        Me.destinationtb.Size = New System.Drawing.Size(68, 22)
        Me.destinationtb.TabIndex = 2
        Me.destinationtb.Text = "R001"
        '
        'sourcetb
        '
        Me.sourcetb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sourcetb.Location = New System.Drawing.Point(207, 50)
        Me.sourcetb.Name = "sourcetb"
        Me.sourcetb.Size = New System.Drawing.Size(68, 22)
        Me.sourcetb.TabIndex = 4
        Me.sourcetb.Text = "F001"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(272, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 20)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "|"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(604, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 20)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "|Checksum| CR LF"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(99, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(759, 17)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "start|Destination|    source   | Command |                      Argument(s)                      |  checksum  |cariage return + line feed"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(28, 95)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 20)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "ASCII:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(28, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 20)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Hex"
        '
        'CalculateBtn
        '
        Me.CalculateBtn.Location = New System.Drawing.Point(709, 167)
        Me.CalculateBtn.Name = "CalculateBtn"
        Me.CalculateBtn.Size = New System.Drawing.Size(75, 23)
        Me.CalculateBtn.TabIndex = 12
        Me.CalculateBtn.Text = "Calculate"
        Me.CalculateBtn.UseVisualStyleBackColor = True
        '
        'commandtb
        '
        Me.commandtb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.commandtb.Location = New System.Drawing.Point(281, 50)
        Me.commandtb.Name = "commandtb"
        Me.commandtb.Size = New System.Drawing.Size(68, 22)
        Me.commandtb.TabIndex = 14
        Me.commandtb.Text = "SV01"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(346, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 20)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "|"
        '
        'Argumentstb
        '
        Me.Argumentstb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Argumentstb.Location = New System.Drawing.Point(355, 50)
        Me.Argumentstb.Name = "Argumentstb"
        Me.Argumentstb.Size = New System.Drawing.Size(253, 22)
        Me.Argumentstb.TabIndex = 15
        Me.Argumentstb.Text = "20"
        '
        'asciilbl
        '
        Me.asciilbl.BackColor = System.Drawing.Color.LightGray
        Me.asciilbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.asciilbl.Location = New System.Drawing.Point(133, 93)
        Me.asciilbl.Name = "asciilbl"
        Me.asciilbl.Size = New System.Drawing.Size(651, 22)
        Me.asciilbl.TabIndex = 16
        '
        'hexlbl
        '
        Me.hexlbl.BackColor = System.Drawing.Color.LightGray
        Me.hexlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hexlbl.Location = New System.Drawing.Point(133, 133)
        Me.hexlbl.Name = "hexlbl"
        Me.hexlbl.Size = New System.Drawing.Size(651, 22)
        Me.hexlbl.TabIndex = 17
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(896, 212)
        Me.Controls.Add(Me.hexlbl)
        Me.Controls.Add(Me.asciilbl)
        Me.Controls.Add(Me.Argumentstb)
        Me.Controls.Add(Me.commandtb)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CalculateBtn)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.sourcetb)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.destinationtb)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "BRALALIN checksum calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents destinationtb As System.Windows.Forms.TextBox
    Friend WithEvents sourcetb As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CalculateBtn As System.Windows.Forms.Button
    Friend WithEvents commandtb As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Argumentstb As System.Windows.Forms.TextBox
    Friend WithEvents asciilbl As System.Windows.Forms.TextBox
    Friend WithEvents hexlbl As System.Windows.Forms.TextBox

End Class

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
        Me.txtAdad1 = New System.Windows.Forms.TextBox()
        Me.txtAdad2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnTaghsim = New System.Windows.Forms.Button()
        Me.btnZarb = New System.Windows.Forms.Button()
        Me.btnMenha = New System.Windows.Forms.Button()
        Me.btnJam = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtAdad1
        '
        Me.txtAdad1.Location = New System.Drawing.Point(106, 29)
        Me.txtAdad1.Name = "txtAdad1"
        Me.txtAdad1.Size = New System.Drawing.Size(175, 21)
        Me.txtAdad1.TabIndex = 0
        '
        'txtAdad2
        '
        Me.txtAdad2.Location = New System.Drawing.Point(106, 65)
        Me.txtAdad2.Name = "txtAdad2"
        Me.txtAdad2.Size = New System.Drawing.Size(175, 21)
        Me.txtAdad2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(60, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "عدد اول"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(60, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "عدد دوم"
        '
        'btnTaghsim
        '
        Me.btnTaghsim.Location = New System.Drawing.Point(21, 124)
        Me.btnTaghsim.Name = "btnTaghsim"
        Me.btnTaghsim.Size = New System.Drawing.Size(75, 23)
        Me.btnTaghsim.TabIndex = 4
        Me.btnTaghsim.Text = "تقسیم"
        Me.btnTaghsim.UseVisualStyleBackColor = True
        '
        'btnZarb
        '
        Me.btnZarb.Location = New System.Drawing.Point(102, 124)
        Me.btnZarb.Name = "btnZarb"
        Me.btnZarb.Size = New System.Drawing.Size(75, 23)
        Me.btnZarb.TabIndex = 5
        Me.btnZarb.Text = "ضرب"
        Me.btnZarb.UseVisualStyleBackColor = True
        '
        'btnMenha
        '
        Me.btnMenha.Location = New System.Drawing.Point(183, 124)
        Me.btnMenha.Name = "btnMenha"
        Me.btnMenha.Size = New System.Drawing.Size(75, 23)
        Me.btnMenha.TabIndex = 6
        Me.btnMenha.Text = "تفریق"
        Me.btnMenha.UseVisualStyleBackColor = True
        '
        'btnJam
        '
        Me.btnJam.Location = New System.Drawing.Point(264, 124)
        Me.btnJam.Name = "btnJam"
        Me.btnJam.Size = New System.Drawing.Size(75, 23)
        Me.btnJam.TabIndex = 7
        Me.btnJam.Text = "جمع"
        Me.btnJam.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(361, 174)
        Me.Controls.Add(Me.btnJam)
        Me.Controls.Add(Me.btnMenha)
        Me.Controls.Add(Me.btnZarb)
        Me.Controls.Add(Me.btnTaghsim)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtAdad2)
        Me.Controls.Add(Me.txtAdad1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ماشین حساب"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtAdad1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAdad2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnTaghsim As System.Windows.Forms.Button
    Friend WithEvents btnZarb As System.Windows.Forms.Button
    Friend WithEvents btnMenha As System.Windows.Forms.Button
    Friend WithEvents btnJam As System.Windows.Forms.Button

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.depth0 = New System.Windows.Forms.TextBox()
        Me.wheight = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.period = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.slope = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.depthb = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.constA = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.criticalH = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lengthb = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button1.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(366, 37)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(72, 22)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "確    定"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.Location = New System.Drawing.Point(366, 77)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(72, 22)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "重新輸入"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft JhengHei UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(127, 2)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(393, 19)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "合田臨界碎波高    林大同  2022/05/30  2026/01/03更新"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(88, 32)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "輸入條件"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(39, 59)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "外海水深(m)="
        '
        'depth0
        '
        Me.depth0.BackColor = System.Drawing.SystemColors.Info
        Me.depth0.Location = New System.Drawing.Point(117, 58)
        Me.depth0.Margin = New System.Windows.Forms.Padding(2)
        Me.depth0.Name = "depth0"
        Me.depth0.Size = New System.Drawing.Size(62, 23)
        Me.depth0.TabIndex = 5
        '
        'wheight
        '
        Me.wheight.BackColor = System.Drawing.SystemColors.Info
        Me.wheight.Location = New System.Drawing.Point(117, 92)
        Me.wheight.Margin = New System.Windows.Forms.Padding(2)
        Me.wheight.Name = "wheight"
        Me.wheight.Size = New System.Drawing.Size(62, 23)
        Me.wheight.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(39, 92)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 15)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "外海波高(m)="
        '
        'period
        '
        Me.period.BackColor = System.Drawing.SystemColors.Info
        Me.period.Location = New System.Drawing.Point(117, 130)
        Me.period.Margin = New System.Windows.Forms.Padding(2)
        Me.period.Name = "period"
        Me.period.Size = New System.Drawing.Size(62, 23)
        Me.period.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(39, 131)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 15)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "外海週期(秒)="
        '
        'slope
        '
        Me.slope.BackColor = System.Drawing.SystemColors.Info
        Me.slope.Location = New System.Drawing.Point(117, 169)
        Me.slope.Margin = New System.Windows.Forms.Padding(2)
        Me.slope.Name = "slope"
        Me.slope.Size = New System.Drawing.Size(62, 23)
        Me.slope.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 169)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 15)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "海底坡面水平角(。)="
        '
        'depthb
        '
        Me.depthb.BackColor = System.Drawing.SystemColors.Info
        Me.depthb.Location = New System.Drawing.Point(117, 208)
        Me.depthb.Margin = New System.Windows.Forms.Padding(2)
        Me.depthb.Name = "depthb"
        Me.depthb.Size = New System.Drawing.Size(62, 23)
        Me.depthb.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(27, 211)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 15)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "推算處水深(m)="
        '
        'constA
        '
        Me.constA.BackColor = System.Drawing.SystemColors.Info
        Me.constA.Location = New System.Drawing.Point(117, 247)
        Me.constA.Margin = New System.Windows.Forms.Padding(2)
        Me.constA.Name = "constA"
        Me.constA.Size = New System.Drawing.Size(62, 23)
        Me.constA.TabIndex = 15
        Me.constA.Text = "0.17"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(68, 252)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 15)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "常數A="
        '
        'criticalH
        '
        Me.criticalH.Location = New System.Drawing.Point(292, 58)
        Me.criticalH.Margin = New System.Windows.Forms.Padding(2)
        Me.criticalH.Name = "criticalH"
        Me.criticalH.Size = New System.Drawing.Size(62, 23)
        Me.criticalH.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(209, 59)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 15)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "臨界碎波高m)="
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(213, 121)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(378, 71)
        Me.PictureBox1.TabIndex = 18
        Me.PictureBox1.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(209, 250)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(135, 15)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "常數A介於0.12～0.18間"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(213, 88)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(95, 15)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "推算處波長(m)="
        '
        'lengthb
        '
        Me.lengthb.Location = New System.Drawing.Point(292, 86)
        Me.lengthb.Margin = New System.Windows.Forms.Padding(2)
        Me.lengthb.Name = "lengthb"
        Me.lengthb.Size = New System.Drawing.Size(62, 23)
        Me.lengthb.TabIndex = 21
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(671, 297)
        Me.Controls.Add(Me.lengthb)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.criticalH)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.constA)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.depthb)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.slope)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.period)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.wheight)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.depth0)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents depth0 As TextBox
    Friend WithEvents wheight As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents period As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents slope As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents depthb As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents constA As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents criticalH As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents lengthb As TextBox
End Class

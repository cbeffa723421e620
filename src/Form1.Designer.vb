<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
  Inherits System.Windows.Forms.Form

  'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

  'Wird vom Windows Form-Designer benötigt.
  Private components As System.ComponentModel.IContainer

  'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
  'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
  'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.Panel1 = New System.Windows.Forms.Panel
    Me.Button11 = New System.Windows.Forms.Button
    Me.Label2 = New System.Windows.Forms.Label
    Me.Panel2 = New System.Windows.Forms.Panel
    Me.Label32 = New System.Windows.Forms.Label
    Me.Label1 = New System.Windows.Forms.Label
    Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
    Me.zeitanzeige = New System.Windows.Forms.Label
    Me.Button1 = New System.Windows.Forms.Button
    Me.Button2 = New System.Windows.Forms.Button
    Me.Label4 = New System.Windows.Forms.Label
    Me.Button3 = New System.Windows.Forms.Button
    Me.Button4 = New System.Windows.Forms.Button
    Me.Button5 = New System.Windows.Forms.Button
    Me.Label8 = New System.Windows.Forms.Label
    Me.Button6 = New System.Windows.Forms.Button
    Me.Label3 = New System.Windows.Forms.Label
    Me.Label5 = New System.Windows.Forms.Label
    Me.Button7 = New System.Windows.Forms.Button
    Me.Button8 = New System.Windows.Forms.Button
    Me.PictureBox3 = New System.Windows.Forms.PictureBox
    Me.PictureBox2 = New System.Windows.Forms.PictureBox
    Me.PictureBox1 = New System.Windows.Forms.PictureBox
    Me.Button9 = New System.Windows.Forms.Button
    Me.Panel1.SuspendLayout()
    Me.Panel2.SuspendLayout()
    CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.White
    Me.Panel1.Controls.Add(Me.Button11)
    Me.Panel1.Controls.Add(Me.Label2)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
    Me.Panel1.Location = New System.Drawing.Point(0, 0)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(814, 109)
    Me.Panel1.TabIndex = 1
    '
    'Button11
    '
    Me.Button11.AutoSize = True
    Me.Button11.Location = New System.Drawing.Point(12, 12)
    Me.Button11.Name = "Button11"
    Me.Button11.Size = New System.Drawing.Size(91, 28)
    Me.Button11.TabIndex = 2
    Me.Button11.Tag = "02.06.2010"
    Me.Button11.Text = "Installieren"
    Me.Button11.UseVisualStyleBackColor = True
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
    Me.Label2.Location = New System.Drawing.Point(158, 35)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(315, 37)
    Me.Label2.TabIndex = 1
    Me.Label2.Text = "--------- Ugarit --------"
    '
    'Panel2
    '
    Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.Panel2.Controls.Add(Me.Label32)
    Me.Panel2.Controls.Add(Me.PictureBox3)
    Me.Panel2.Controls.Add(Me.Label1)
    Me.Panel2.Controls.Add(Me.PictureBox2)
    Me.Panel2.Controls.Add(Me.PictureBox1)
    Me.Panel2.Controls.Add(Me.MonthCalendar1)
    Me.Panel2.Location = New System.Drawing.Point(0, 128)
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New System.Drawing.Size(802, 175)
    Me.Panel2.TabIndex = 2
    '
    'Label32
    '
    Me.Label32.AutoSize = True
    Me.Label32.Location = New System.Drawing.Point(235, 147)
    Me.Label32.Name = "Label32"
    Me.Label32.Size = New System.Drawing.Size(299, 18)
    Me.Label32.TabIndex = 41
    Me.Label32.Text = "alfa              beta            gamma           delta"
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(271, 16)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(221, 18)
    Me.Label1.TabIndex = 5
    Me.Label1.Text = "Das älteste bekannte Alphabet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
    '
    'MonthCalendar1
    '
    Me.MonthCalendar1.Location = New System.Drawing.Point(618, 7)
    Me.MonthCalendar1.Name = "MonthCalendar1"
    Me.MonthCalendar1.TabIndex = 1
    '
    'zeitanzeige
    '
    Me.zeitanzeige.AutoSize = True
    Me.zeitanzeige.Location = New System.Drawing.Point(737, 306)
    Me.zeitanzeige.Name = "zeitanzeige"
    Me.zeitanzeige.Size = New System.Drawing.Size(65, 18)
    Me.zeitanzeige.TabIndex = 5
    Me.zeitanzeige.Text = "Zeit jetzt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
    '
    'Button1
    '
    Me.Button1.AutoSize = True
    Me.Button1.Location = New System.Drawing.Point(45, 330)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(180, 28)
    Me.Button1.TabIndex = 3
    Me.Button1.Text = "archelogisches Ugarit"
    Me.Button1.UseVisualStyleBackColor = True
    '
    'Button2
    '
    Me.Button2.AutoSize = True
    Me.Button2.Location = New System.Drawing.Point(257, 330)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(187, 28)
    Me.Button2.TabIndex = 4
    Me.Button2.Text = "Kontakt / Read me"
    Me.Button2.UseVisualStyleBackColor = True
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Location = New System.Drawing.Point(259, 306)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(185, 18)
    Me.Label4.TabIndex = 5
    Me.Label4.Text = "--> wenn Internet anliegt !!"
    '
    'Button3
    '
    Me.Button3.AutoSize = True
    Me.Button3.ForeColor = System.Drawing.Color.Red
    Me.Button3.Location = New System.Drawing.Point(580, 443)
    Me.Button3.Name = "Button3"
    Me.Button3.Size = New System.Drawing.Size(91, 40)
    Me.Button3.TabIndex = 6
    Me.Button3.Text = "schliessen"
    Me.Button3.UseVisualStyleBackColor = True
    '
    'Button4
    '
    Me.Button4.AutoSize = True
    Me.Button4.Location = New System.Drawing.Point(534, 325)
    Me.Button4.Name = "Button4"
    Me.Button4.Size = New System.Drawing.Size(171, 28)
    Me.Button4.TabIndex = 7
    Me.Button4.Text = "Drucker vorhanden?"
    Me.Button4.UseVisualStyleBackColor = True
    '
    'Button5
    '
    Me.Button5.AutoSize = True
    Me.Button5.Location = New System.Drawing.Point(534, 359)
    Me.Button5.Name = "Button5"
    Me.Button5.Size = New System.Drawing.Size(171, 28)
    Me.Button5.TabIndex = 8
    Me.Button5.Text = "Textdateien drucken"
    Me.Button5.UseVisualStyleBackColor = True
    '
    'Label8
    '
    Me.Label8.AutoSize = True
    Me.Label8.Location = New System.Drawing.Point(309, 359)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(75, 18)
    Me.Label8.TabIndex = 12
    Me.Label8.Text = "Lies mich"
    '
    'Button6
    '
    Me.Button6.AutoSize = True
    Me.Button6.Location = New System.Drawing.Point(534, 393)
    Me.Button6.Name = "Button6"
    Me.Button6.Size = New System.Drawing.Size(171, 28)
    Me.Button6.TabIndex = 13
    Me.Button6.Text = "Datendateien drucken"
    Me.Button6.UseVisualStyleBackColor = True
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Location = New System.Drawing.Point(297, 379)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(101, 18)
    Me.Label3.TabIndex = 17
    Me.Label3.Tag = "15.04.2010"
    Me.Label3.Text = "Bildansichten"
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Location = New System.Drawing.Point(288, 408)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(121, 18)
    Me.Label5.TabIndex = 18
    Me.Label5.Tag = "15.04.2010"
    Me.Label5.Text = "Quellenangaben"
    '
    'Button7
    '
    Me.Button7.AutoSize = True
    Me.Button7.Location = New System.Drawing.Point(45, 443)
    Me.Button7.Name = "Button7"
    Me.Button7.Size = New System.Drawing.Size(80, 28)
    Me.Button7.TabIndex = 19
    Me.Button7.Text = "Alphabet"
    Me.Button7.UseVisualStyleBackColor = True
    '
    'Button8
    '
    Me.Button8.AutoSize = True
    Me.Button8.Location = New System.Drawing.Point(45, 369)
    Me.Button8.Name = "Button8"
    Me.Button8.Size = New System.Drawing.Size(180, 28)
    Me.Button8.TabIndex = 20
    Me.Button8.Tag = "05.01.2011"
    Me.Button8.Text = "Ugarit und Ägypten"
    Me.Button8.UseVisualStyleBackColor = True
    '
    'PictureBox3
    '
    Me.PictureBox3.Image = My.Resources.Resources.Ägypten_Ugaritisch_alpha_beta_gamla_delta
    Me.PictureBox3.Location = New System.Drawing.Point(199, 37)
    Me.PictureBox3.Name = "PictureBox3"
    Me.PictureBox3.Size = New System.Drawing.Size(394, 107)
    Me.PictureBox3.TabIndex = 21
    Me.PictureBox3.TabStop = False
    '
    'PictureBox2
    '
    Me.PictureBox2.Image = My.Resources.Resources.ladenstart
    Me.PictureBox2.Location = New System.Drawing.Point(145, 16)
    Me.PictureBox2.Name = "PictureBox2"
    Me.PictureBox2.Size = New System.Drawing.Size(34, 128)
    Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox2.TabIndex = 4
    Me.PictureBox2.TabStop = False
    Me.PictureBox2.Tag = "20.12.2009"
    '
    'PictureBox1
    '
    Me.PictureBox1.Image = My.Resources.Resources.melrino03
    Me.PictureBox1.Location = New System.Drawing.Point(12, 3)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(118, 156)
    Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox1.TabIndex = 3
    Me.PictureBox1.TabStop = False
    '
    'Button9
    '
    Me.Button9.Location = New System.Drawing.Point(45, 404)
    Me.Button9.Name = "Button9"
    Me.Button9.Size = New System.Drawing.Size(80, 33)
    Me.Button9.TabIndex = 21
    Me.Button9.Text = "Levante"
    Me.Button9.UseVisualStyleBackColor = True
    '
    'Form1
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.AutoScroll = True
    Me.AutoSize = True
    Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.ClientSize = New System.Drawing.Size(814, 492)
    Me.Controls.Add(Me.Button9)
    Me.Controls.Add(Me.Button8)
    Me.Controls.Add(Me.Button7)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.Button6)
    Me.Controls.Add(Me.Label8)
    Me.Controls.Add(Me.zeitanzeige)
    Me.Controls.Add(Me.Button5)
    Me.Controls.Add(Me.Button4)
    Me.Controls.Add(Me.Button3)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.Button2)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.Panel2)
    Me.Controls.Add(Me.Panel1)
    Me.Cursor = System.Windows.Forms.Cursors.AppStarting
    Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Margin = New System.Windows.Forms.Padding(4)
    Me.Name = "Form1"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Tag = "20.12.2008"
    Me.Text = "Form1"
    Me.TopMost = True
    Me.Panel1.ResumeLayout(False)
    Me.Panel1.PerformLayout()
    Me.Panel2.ResumeLayout(False)
    Me.Panel2.PerformLayout()
    CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Panel2 As System.Windows.Forms.Panel
  Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
  Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents Button2 As System.Windows.Forms.Button
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents zeitanzeige As System.Windows.Forms.Label
  Friend WithEvents Button3 As System.Windows.Forms.Button
  Friend WithEvents Button4 As System.Windows.Forms.Button
  Friend WithEvents Button5 As System.Windows.Forms.Button
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents Button6 As System.Windows.Forms.Button
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents Button11 As System.Windows.Forms.Button
  Friend WithEvents Button7 As System.Windows.Forms.Button
  Friend WithEvents Button8 As System.Windows.Forms.Button
  Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
  Friend WithEvents Label32 As System.Windows.Forms.Label
  Friend WithEvents Button9 As System.Windows.Forms.Button

End Class

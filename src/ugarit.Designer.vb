<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ugarit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ugarit))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1111, 64)
        Me.Panel1.TabIndex = 18
        '
        'Button5
        '
        Me.Button5.AutoSize = True
        Me.Button5.Location = New System.Drawing.Point(159, 15)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(133, 23)
        Me.Button5.TabIndex = 18
        Me.Button5.Text = "Ugarit - Ausgrabungsfeld"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(794, 22)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 17
        Me.Button3.Text = "Startseite"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(875, 20)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 26)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "schliessen"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.AutoSize = True
        Me.Button9.Location = New System.Drawing.Point(3, 12)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(117, 26)
        Me.Button9.TabIndex = 3
        Me.Button9.Tag = "04.02.2010"
        Me.Button9.Text = "Könige"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(397, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(235, 48)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "              ugarit " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "das heutige: ras shamra"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(601, 64)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(510, 865)
        Me.Panel2.TabIndex = 19
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.Location = New System.Drawing.Point(19, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(247, 23)
        Me.Button1.TabIndex = 25
        Me.Button1.Tag = "17.12.2010"
        Me.Button1.Text = "Ägypten, Assur, Hethiter ,Mittani und Ugarit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(13, 675)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(371, 39)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "Letztendlich schloss Nikmadu einen Vertrag mit den Hethitern und Ugarit war " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für Ägypten verlo" & _
            "ren. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ungefähr zu dieser Zeit wurde auch Kadesch hethitisch."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(17, 430)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(372, 26)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Rib-Addi, der Fürst des zu Ägypten gehörenden Byblos, klagte: „die Soldaten " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von Hatti verbre" & _
            "nnen die Länder mit Feuer""."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 627)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(403, 39)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = "Der Nachfolger von Amistamru, Nikmadu, hielt auf der einen Seite noch Verbindung " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "zu Ägypten, lieb" & _
            "äugelte jedoch – vielleicht wegen der Untätigkeit Ägyptens - auf der " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "anderen Seite mit Hatti."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(17, 393)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(373, 26)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "Der hethitische Herrscher nutzte daraufhin die Gunst der Stunde und holte zu " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "einem großen Schlag " & _
            "gegen Mitanni aus. "
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(17, 522)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(372, 91)
        Me.Label17.TabIndex = 22
        Me.Label17.Text = resources.GetString("Label17.Text")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(17, 468)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(377, 39)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "Ugarit gehörte noch zu Ägypten, jedoch waren die Verbindungen nach Byblos " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "unterbrochen. Die L" & _
            "age muss verzweifelt gewesen sein, so dass " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amistamru von Ugarit Echnaton um Hilfe bat."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 353)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(411, 26)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Unter dem Nachfolger Amenophis III. ,Amenophis IV./Echnaton 1360 – 1343 v. Chr.)," & _
            " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kam es wieder zu Unruhen in den syrischen Provinzen."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(17, 289)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(406, 52)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = resources.GetString("Label11.Text")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 230)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(384, 39)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = resources.GetString("Label10.Text")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 169)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(391, 52)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = resources.GetString("Label9.Text")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 92)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(374, 65)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = resources.GetString("Label8.Text")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(482, 39)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = resources.GetString("Label7.Text")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(39, 125)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(399, 20)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "zum 18. Jahrhundert v. C. ist der Name Ugarit bestätigt."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(65, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(227, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "ende des 3. Jhrtsd. erscheinen die Canaanäer."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(65, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(178, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "im 3. Jhrtsd. anatolische Besiedlung."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(65, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(320, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "im 4.Jhrtsd. v. C. nach den Befunden mesopotanische Besiedlung."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(37, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(297, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "bisher älteste Besiedlungsspuren sind aus dem 5. Jhrtsd . v.C."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(21, 586)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(108, 20)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Keilschriften"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(165, 13)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(158, 13)
        Me.Label20.TabIndex = 22
        Me.Label20.Text = "Entdeckung und Ausgrabungen"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Label29)
        Me.Panel3.Controls.Add(Me.Label28)
        Me.Panel3.Controls.Add(Me.Label27)
        Me.Panel3.Controls.Add(Me.Label26)
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Location = New System.Drawing.Point(12, 336)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(575, 235)
        Me.Panel3.TabIndex = 23
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(28, 196)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(418, 26)
        Me.Label29.TabIndex = 27
        Me.Label29.Text = "Im Südarchiv ist wohl die Urkundensammlung der Könige eingelagert gewesen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hier sind die Urkunden, " & _
            "Verträge und die Korrespondenz mit den Mächtigen dieser Zeit."
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(28, 147)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(477, 39)
        Me.Label28.TabIndex = 26
        Me.Label28.Text = resources.GetString("Label28.Text")
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(53, 81)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(425, 52)
        Me.Label27.TabIndex = 25
        Me.Label27.Text = resources.GetString("Label27.Text")
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(28, 56)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(492, 13)
        Me.Label26.TabIndex = 24
        Me.Label26.Text = "Die Bedeutung Ugarits liegt in den gefundenen Tontafeln, welche in 8 ( acht) Spra" & _
            "chen erstellt wurden."
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(25, 35)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(515, 13)
        Me.Label25.TabIndex = 23
        Me.Label25.Text = "Ugarit wurde 1928 zufäälig wiederentdeckt. Die erste Veröffentlicheung erfolgte 1" & _
            "929 in der Zeitschrift Syria."
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(65, 182)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(371, 39)
        Me.Label23.TabIndex = 25
        Me.Label23.Text = resources.GetString("Label23.Text")
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(65, 169)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(328, 13)
        Me.Label22.TabIndex = 24
        Me.Label22.Text = "zur Zeit Amenophis IV. gehört es mit dessen Erstarken den Hethitern"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(65, 156)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(219, 13)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "ägyptische Eroberung wohl durch Tutmosis I."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(37, 320)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(369, 13)
        Me.Label24.TabIndex = 26
        Me.Label24.Text = "im 5. bis 4. jahrhundert v. C. erfolgte eine Neubesiedlung durch die Griechen."
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(135, 586)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(447, 39)
        Me.Label30.TabIndex = 27
        Me.Label30.Text = resources.GetString("Label30.Text")
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(9, 233)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(592, 78)
        Me.Label31.TabIndex = 28
        Me.Label31.Text = resources.GetString("Label31.Text")
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(277, 755)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(213, 13)
        Me.Label32.TabIndex = 29
        Me.Label32.Text = "alfa              beta            gamma           delta"
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.absmiley4
        Me.Button4.Location = New System.Drawing.Point(56, 644)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 57)
        Me.Button4.TabIndex = 30
        Me.Button4.Text = "Alphabet"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Ägypten_Ugaritisch_alpha_beta_gamla_delta
        Me.PictureBox1.Location = New System.Drawing.Point(169, 628)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(418, 124)
        Me.PictureBox1.TabIndex = 20
        Me.PictureBox1.TabStop = False
        '
        'ugarit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1103, 946)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Name = "ugarit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "13.12.2010"
        Me.Text = "ugarit"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class

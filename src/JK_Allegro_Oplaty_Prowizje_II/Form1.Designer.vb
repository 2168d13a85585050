Imports JK_Allegro_Oplaty_Prowizje_II.pl.allegro.webapi
Namespace Global.JK_Allegro_Oplaty_Prowizje_II
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits JK_Biblioteka_1.Form_Pusta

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel_Wiadomosc_SMS = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.CheckBox_Con = New System.Windows.Forms.CheckBox
        Me.CheckBox_Fee = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox_L4 = New System.Windows.Forms.CheckBox
        Me.CheckBox_L1 = New System.Windows.Forms.CheckBox
        Me.CheckBox_L2 = New System.Windows.Forms.CheckBox
        Me.CheckBox_L3 = New System.Windows.Forms.CheckBox
        Me.CheckBox_TylkoZakonczone = New System.Windows.Forms.CheckBox
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label_kolejne = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel_Wiadomosc_SMS.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Form_Opcje
        '
        _Form_Opcje.ClientSize = New System.Drawing.Size(115, 0)
        _Form_Opcje.Location = New System.Drawing.Point(-32000, -32000)
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.BackgroundImage = CType(resources.GetObject("TableLayoutPanel1.BackgroundImage"), System.Drawing.Image)
        Me.TableLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.InsetDouble
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel_Wiadomosc_SMS, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 12)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 167.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(465, 346)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'Panel_Wiadomosc_SMS
        '
        Me.Panel_Wiadomosc_SMS.Controls.Add(Me.GroupBox2)
        Me.Panel_Wiadomosc_SMS.Controls.Add(Me.GroupBox1)
        Me.Panel_Wiadomosc_SMS.Controls.Add(Me.CheckBox_TylkoZakonczone)
        Me.Panel_Wiadomosc_SMS.Controls.Add(Me.NumericUpDown2)
        Me.Panel_Wiadomosc_SMS.Controls.Add(Me.Label2)
        Me.Panel_Wiadomosc_SMS.Controls.Add(Me.Label1)
        Me.Panel_Wiadomosc_SMS.Controls.Add(Me.CheckBox3)
        Me.Panel_Wiadomosc_SMS.Controls.Add(Me.CheckBox2)
        Me.Panel_Wiadomosc_SMS.Controls.Add(Me.CheckBox1)
        Me.Panel_Wiadomosc_SMS.Controls.Add(Me.Button1)
        Me.Panel_Wiadomosc_SMS.Controls.Add(Me.Label_kolejne)
        Me.Panel_Wiadomosc_SMS.Controls.Add(Me.Label4)
        Me.Panel_Wiadomosc_SMS.Controls.Add(Me.NumericUpDown1)
        Me.Panel_Wiadomosc_SMS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Wiadomosc_SMS.Location = New System.Drawing.Point(3, 3)
        Me.Panel_Wiadomosc_SMS.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel_Wiadomosc_SMS.MinimumSize = New System.Drawing.Size(0, 25)
        Me.Panel_Wiadomosc_SMS.Name = "Panel_Wiadomosc_SMS"
        Me.Panel_Wiadomosc_SMS.Size = New System.Drawing.Size(459, 340)
        Me.Panel_Wiadomosc_SMS.TabIndex = 2
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.CheckBox_Con)
        Me.GroupBox2.Controls.Add(Me.CheckBox_Fee)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 239)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(317, 92)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Przepisz opłaty i prowizje z Sello do SGT"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(188, 56)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown3.TabIndex = 48
        Me.NumericUpDown3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown3.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(247, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 13)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "dni"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(146, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(143, 30)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Pobieraj dane dla aukcji rozpoczętych w ciągu ostatnich"
        '
        'CheckBox_Con
        '
        Me.CheckBox_Con.Checked = True
        Me.CheckBox_Con.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Con.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox_Con.Location = New System.Drawing.Point(19, 57)
        Me.CheckBox_Con.Name = "CheckBox_Con"
        Me.CheckBox_Con.Size = New System.Drawing.Size(95, 19)
        Me.CheckBox_Con.TabIndex = 45
        Me.CheckBox_Con.Text = "Opłaty"
        Me.CheckBox_Con.UseVisualStyleBackColor = True
        '
        'CheckBox_Fee
        '
        Me.CheckBox_Fee.Checked = True
        Me.CheckBox_Fee.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Fee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox_Fee.Location = New System.Drawing.Point(19, 32)
        Me.CheckBox_Fee.Name = "CheckBox_Fee"
        Me.CheckBox_Fee.Size = New System.Drawing.Size(95, 19)
        Me.CheckBox_Fee.TabIndex = 44
        Me.CheckBox_Fee.Text = "Prowizje"
        Me.CheckBox_Fee.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox_L4)
        Me.GroupBox1.Controls.Add(Me.CheckBox_L1)
        Me.GroupBox1.Controls.Add(Me.CheckBox_L2)
        Me.GroupBox1.Controls.Add(Me.CheckBox_L3)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 163)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(316, 70)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Importuj konta:"
        '
        'CheckBox_L4
        '
        Me.CheckBox_L4.Checked = True
        Me.CheckBox_L4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_L4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox_L4.Location = New System.Drawing.Point(165, 44)
        Me.CheckBox_L4.Name = "CheckBox_L4"
        Me.CheckBox_L4.Size = New System.Drawing.Size(145, 19)
        Me.CheckBox_L4.TabIndex = 46
        Me.CheckBox_L4.Text = "Konto 4"
        Me.CheckBox_L4.UseVisualStyleBackColor = True
        '
        'CheckBox_L1
        '
        Me.CheckBox_L1.Checked = True
        Me.CheckBox_L1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox_L1.Location = New System.Drawing.Point(6, 19)
        Me.CheckBox_L1.Name = "CheckBox_L1"
        Me.CheckBox_L1.Size = New System.Drawing.Size(145, 19)
        Me.CheckBox_L1.TabIndex = 43
        Me.CheckBox_L1.Text = "Konto 1"
        Me.CheckBox_L1.UseVisualStyleBackColor = True
        '
        'CheckBox_L2
        '
        Me.CheckBox_L2.Checked = True
        Me.CheckBox_L2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox_L2.Location = New System.Drawing.Point(165, 19)
        Me.CheckBox_L2.Name = "CheckBox_L2"
        Me.CheckBox_L2.Size = New System.Drawing.Size(145, 19)
        Me.CheckBox_L2.TabIndex = 45
        Me.CheckBox_L2.Text = "Konto 2"
        Me.CheckBox_L2.UseVisualStyleBackColor = True
        '
        'CheckBox_L3
        '
        Me.CheckBox_L3.Checked = True
        Me.CheckBox_L3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_L3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox_L3.Location = New System.Drawing.Point(6, 44)
        Me.CheckBox_L3.Name = "CheckBox_L3"
        Me.CheckBox_L3.Size = New System.Drawing.Size(145, 19)
        Me.CheckBox_L3.TabIndex = 44
        Me.CheckBox_L3.Text = "Konto 3"
        Me.CheckBox_L3.UseVisualStyleBackColor = True
        '
        'CheckBox_TylkoZakonczone
        '
        Me.CheckBox_TylkoZakonczone.Checked = True
        Me.CheckBox_TylkoZakonczone.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_TylkoZakonczone.Enabled = False
        Me.CheckBox_TylkoZakonczone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox_TylkoZakonczone.Location = New System.Drawing.Point(16, 70)
        Me.CheckBox_TylkoZakonczone.Name = "CheckBox_TylkoZakonczone"
        Me.CheckBox_TylkoZakonczone.Size = New System.Drawing.Size(245, 29)
        Me.CheckBox_TylkoZakonczone.TabIndex = 42
        Me.CheckBox_TylkoZakonczone.Text = "Tylko zakończone aukcje z Sello"
        Me.CheckBox_TylkoZakonczone.UseVisualStyleBackColor = True
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(162, 137)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown2.TabIndex = 41
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown2.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(221, 139)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 13)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "ostatnich dni (max.60)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 139)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(143, 13)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Pobieraj informacje z aukcji z"
        '
        'CheckBox3
        '
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(150, 100)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(111, 29)
        Me.CheckBox3.TabIndex = 38
        Me.CheckBox3.Text = "Importuj Prowizję"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(16, 100)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(111, 29)
        Me.CheckBox2.TabIndex = 37
        Me.CheckBox2.Text = "Importuj Opłaty"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(16, 39)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(324, 29)
        Me.CheckBox1.TabIndex = 36
        Me.CheckBox1.Text = "Sprawdzaj czy są dane do importu automatycznie"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(355, 256)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 76)
        Me.Button1.TabIndex = 35
        Me.Button1.Text = "Importuj teraz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label_kolejne
        '
        Me.Label_kolejne.AutoSize = True
        Me.Label_kolejne.Location = New System.Drawing.Point(186, 15)
        Me.Label_kolejne.Name = "Label_kolejne"
        Me.Label_kolejne.Size = New System.Drawing.Size(95, 13)
        Me.Label_kolejne.TabIndex = 27
        Me.Label_kolejne.Text = "Kojejny import za : "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 13)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Sprawdzaj co [h]"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(109, 13)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(68, 20)
        Me.NumericUpDown1.TabIndex = 25
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Timer1
        '
        '
        'Timer2
        '
        Me.Timer2.Interval = 60000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(489, 399)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Allegro -> Sello Opłaty i Prowizje"
        Me.Controls.SetChildIndex(Me.TableLayoutPanel1, 0)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel_Wiadomosc_SMS.ResumeLayout(False)
        Me.Panel_Wiadomosc_SMS.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel_Wiadomosc_SMS As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label_kolejne As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_TylkoZakonczone As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_L4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_L1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_L2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_L3 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Con As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Fee As System.Windows.Forms.CheckBox
End Class
End Namespace

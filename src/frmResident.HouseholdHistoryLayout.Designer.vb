Partial Class frmResident
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResident))
        '
        'Button6
        '
        Me.Button6.Size = New System.Drawing.Size(157, 48)
        Me.Button6.TabIndex = 292
        Me.Button6.Text = "SAVE HOUSEHOLD INFORMATION"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel31.Location = New System.Drawing.Point(15, 1287)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(977, 37)
        Me.Panel31.TabIndex = 288
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel32.Controls.Add(Me.Label97)
        Me.Panel32.Controls.Add(Me.lblAdditionalInfoHouseholdID)
        Me.Panel32.Controls.Add(Me.Label99)
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel32.Location = New System.Drawing.Point(15, 15)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(977, 37)
        Me.Panel32.TabIndex = 285
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label97.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.Location = New System.Drawing.Point(579, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(241, 30)
        Me.Label97.TabIndex = 4
        Me.Label97.Text = "HOUSEHOLD NUMBER :"
        '
        'lblAdditionalInfoHouseholdID
        '
        Me.lblAdditionalInfoHouseholdID.AutoSize = True
        Me.lblAdditionalInfoHouseholdID.BackColor = System.Drawing.Color.Transparent
        Me.lblAdditionalInfoHouseholdID.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblAdditionalInfoHouseholdID.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdditionalInfoHouseholdID.ForeColor = System.Drawing.Color.White
        Me.lblAdditionalInfoHouseholdID.Location = New System.Drawing.Point(820, 0)
        Me.lblAdditionalInfoHouseholdID.Name = "lblAdditionalInfoHouseholdID"
        Me.lblAdditionalInfoHouseholdID.Size = New System.Drawing.Size(157, 30)
        Me.lblAdditionalInfoHouseholdID.TabIndex = 3
        Me.lblAdditionalInfoHouseholdID.Text = "000000000000"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.White
        Me.Label99.Location = New System.Drawing.Point(11, 2)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(227, 30)
        Me.Label99.TabIndex = 2
        Me.Label99.Text = "HOUSEHOLD HISTORY"
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.Color.White
        Me.GroupBox23.Controls.Add(Me.MetroTextBox5)
        Me.GroupBox23.Controls.Add(Me.Label100)
        Me.GroupBox23.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox23.Location = New System.Drawing.Point(17, 55)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(777, 99)
        Me.GroupBox23.TabIndex = 269
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Household Information"
        '
        'MetroTextBox5
        '
        '
        '
        '
        Me.MetroTextBox5.CustomButton.Image = Nothing
        Me.MetroTextBox5.CustomButton.Location = New System.Drawing.Point(556, 2)
        Me.MetroTextBox5.CustomButton.Name = ""
        Me.MetroTextBox5.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.MetroTextBox5.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTextBox5.CustomButton.TabIndex = 1
        Me.MetroTextBox5.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTextBox5.CustomButton.UseSelectable = True
        Me.MetroTextBox5.CustomButton.Visible = False
        Me.MetroTextBox5.DisplayIcon = True
        Me.MetroTextBox5.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.MetroTextBox5.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.MetroTextBox5.Icon = CType(resources.GetObject("MetroTextBox5.Icon"), System.Drawing.Image)
        Me.MetroTextBox5.Lines = New String(-1) {}
        Me.MetroTextBox5.Location = New System.Drawing.Point(150, 39)
        Me.MetroTextBox5.MaxLength = 99
        Me.MetroTextBox5.Name = "MetroTextBox5"
        Me.MetroTextBox5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox5.PromptText = "Family Name here..."
        Me.MetroTextBox5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox5.SelectedText = ""
        Me.MetroTextBox5.SelectionLength = 0
        Me.MetroTextBox5.SelectionStart = 0
        Me.MetroTextBox5.ShortcutsEnabled = True
        Me.MetroTextBox5.Size = New System.Drawing.Size(584, 30)
        Me.MetroTextBox5.TabIndex = 261
        Me.MetroTextBox5.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTextBox5.UseCustomForeColor = True
        Me.MetroTextBox5.UseSelectable = True
        Me.MetroTextBox5.WaterMark = "Family Name here..."
        Me.MetroTextBox5.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.MetroTextBox5.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Location = New System.Drawing.Point(34, 39)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(111, 21)
        Me.Label100.TabIndex = 268
        Me.Label100.Text = "Family Name :"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(145, 1285)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(60, 17)
        Me.Label101.TabIndex = 0
        Me.Label101.Text = "Label101"
        '
        'lblHouseholdEntry
        '
        Me.lblHouseholdEntry.AutoSize = True
        Me.lblHouseholdEntry.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.lblHouseholdEntry.ForeColor = System.Drawing.Color.Black
        Me.lblHouseholdEntry.Location = New System.Drawing.Point(679, 697)
        Me.lblHouseholdEntry.Name = "lblHouseholdEntry"
        Me.lblHouseholdEntry.Size = New System.Drawing.Size(37, 21)
        Me.lblHouseholdEntry.TabIndex = 295
        Me.lblHouseholdEntry.Text = "000"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.TabControl1)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Panel9.Location = New System.Drawing.Point(216, 67)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Padding = New System.Windows.Forms.Padding(15)
        Me.Panel9.Size = New System.Drawing.Size(1068, 961)
        Me.Panel9.TabIndex = 273
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmResident
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1284, 1061)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel5)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmResident"
        Me.Text = "frmResident"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.pnlAddResisdent.ResumeLayout(False)
        Me.pnlAddResisdent.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.pnlSearchResident.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        CType(Me.dgvSelectedResident, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.dgvinfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        CType(Me.dgvFamilyMember, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        CType(Me.dgvInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        CType(Me.dgvAdditionalInfoResident, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class

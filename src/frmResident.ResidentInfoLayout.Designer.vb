Partial Class frmResident
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
Private Sub InitializeComponentPart3()
        
        Me.txt4PNumber.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        'Label91
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(463, 50)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(70, 21)
        Me.Label91.TabIndex = 291
        Me.Label91.Text = "4P's No :"
        'txtVaccine
        Me.txtVaccine.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVaccine.FormattingEnabled = True
        Me.txtVaccine.Items.AddRange(New Object() {"", "Pfizer", "J&j", "Sinovac", "Astrazeneca", "Sputnik V", "Moderna", "Sinopharm"})
        Me.txtVaccine.Location = New System.Drawing.Point(151, 50)
        Me.txtVaccine.Name = "txtVaccine"
        Me.txtVaccine.Size = New System.Drawing.Size(240, 33)
        Me.txtVaccine.TabIndex = 290
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(72, 56)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(75, 21)
        Me.Label30.TabIndex = 289
        Me.Label30.Text = "Vaccine : "
        'txtVaccinated
        Me.txtVaccinated.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVaccinated.FormattingEnabled = True
        Me.txtVaccinated.Items.AddRange(New Object() {"", "YES", "NO"})
        Me.txtVaccinated.Location = New System.Drawing.Point(151, 15)
        Me.txtVaccinated.Name = "txtVaccinated"
        Me.txtVaccinated.Size = New System.Drawing.Size(239, 33)
        Me.txtVaccinated.TabIndex = 288
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(43, 21)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(105, 21)
        Me.Label25.TabIndex = 287
        Me.Label25.Text = "Vaccinated? : "
        'txt4ps
        Me.txt4ps.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4ps.FormattingEnabled = True
        Me.txt4ps.Items.AddRange(New Object() {"", "YES", "NO"})
        Me.txt4ps.Location = New System.Drawing.Point(537, 15)
        Me.txt4ps.Name = "txt4ps"
        Me.txt4ps.Size = New System.Drawing.Size(236, 33)
        Me.txt4ps.TabIndex = 284
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(487, 21)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(45, 21)
        Me.Label32.TabIndex = 283
        Me.Label32.Text = "4P's :"
        'GroupBox2
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.txtSubdivisionname_Resident)
        Me.GroupBox2.Controls.Add(Me.txtLot_Resident)
        Me.GroupBox2.Controls.Add(Me.Label66)
        Me.GroupBox2.Controls.Add(Me.txtBlock_Resident)
        Me.GroupBox2.Controls.Add(Me.Label68)
        Me.GroupBox2.Controls.Add(Me.txtPhase_Resident)
        Me.GroupBox2.Controls.Add(Me.Label73)
        Me.GroupBox2.Controls.Add(Me.Label75)
        Me.GroupBox2.Controls.Add(Me.txtProvince)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.txtMunicipality)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.txtBarangay)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.txtSitio)
        Me.GroupBox2.Controls.Add(Me.txtHourNo)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 421)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(807, 214)
        Me.GroupBox2.TabIndex = 276
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Address (BASE ON HOUSEHOLD)"
        'txtSubdivisionname_Resident
        Me.txtSubdivisionname_Resident.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtSubdivisionname_Resident.FormattingEnabled = True
        Me.txtSubdivisionname_Resident.Location = New System.Drawing.Point(149, 131)
        Me.txtSubdivisionname_Resident.Name = "txtSubdivisionname_Resident"
        Me.txtSubdivisionname_Resident.Size = New System.Drawing.Size(241, 33)
        Me.txtSubdivisionname_Resident.TabIndex = 308
        'txtLot_Resident
        Me.txtLot_Resident.CustomButton.Image = Nothing
        Me.txtLot_Resident.CustomButton.Location = New System.Drawing.Point(211, 2)
        Me.txtLot_Resident.CustomButton.Name = ""
        Me.txtLot_Resident.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.txtLot_Resident.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtLot_Resident.CustomButton.TabIndex = 1
        Me.txtLot_Resident.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtLot_Resident.CustomButton.UseSelectable = True
        Me.txtLot_Resident.CustomButton.Visible = False
        Me.txtLot_Resident.DisplayIcon = True
        Me.txtLot_Resident.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtLot_Resident.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtLot_Resident.Lines = New String(-1) {}
        Me.txtLot_Resident.Location = New System.Drawing.Point(540, 159)
        Me.txtLot_Resident.MaxLength = 45
        Me.txtLot_Resident.Name = "txtLot_Resident"
        Me.txtLot_Resident.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtLot_Resident.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtLot_Resident.SelectedText = ""
        Me.txtLot_Resident.SelectionLength = 0
        Me.txtLot_Resident.SelectionStart = 0
        Me.txtLot_Resident.ShortcutsEnabled = True
        Me.txtLot_Resident.Size = New System.Drawing.Size(239, 30)
        Me.txtLot_Resident.TabIndex = 306
        Me.txtLot_Resident.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtLot_Resident.UseCustomForeColor = True
        Me.txtLot_Resident.UseSelectable = True
        Me.txtLot_Resident.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtLot_Resident.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        'Label66
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(499, 165)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(42, 21)
        Me.Label66.TabIndex = 307
        Me.Label66.Text = "Lot : "
        'txtBlock_Resident
        Me.txtBlock_Resident.CustomButton.Image = Nothing
        Me.txtBlock_Resident.CustomButton.Location = New System.Drawing.Point(211, 2)
        Me.txtBlock_Resident.CustomButton.Name = ""
        Me.txtBlock_Resident.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.txtBlock_Resident.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtBlock_Resident.CustomButton.TabIndex = 1
        Me.txtBlock_Resident.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtBlock_Resident.CustomButton.UseSelectable = True
        Me.txtBlock_Resident.CustomButton.Visible = False
        Me.txtBlock_Resident.DisplayIcon = True
        Me.txtBlock_Resident.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtBlock_Resident.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtBlock_Resident.Lines = New String(-1) {}
        Me.txtBlock_Resident.Location = New System.Drawing.Point(540, 128)
        Me.txtBlock_Resident.MaxLength = 45
        Me.txtBlock_Resident.Name = "txtBlock_Resident"
        Me.txtBlock_Resident.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtBlock_Resident.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtBlock_Resident.SelectedText = ""
        Me.txtBlock_Resident.SelectionLength = 0
        Me.txtBlock_Resident.SelectionStart = 0
        Me.txtBlock_Resident.ShortcutsEnabled = True
        Me.txtBlock_Resident.Size = New System.Drawing.Size(239, 30)
        Me.txtBlock_Resident.TabIndex = 304
        Me.txtBlock_Resident.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtBlock_Resident.UseCustomForeColor = True
        Me.txtBlock_Resident.UseSelectable = True
        Me.txtBlock_Resident.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtBlock_Resident.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        'Label68
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(483, 126)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(58, 21)
        Me.Label68.TabIndex = 305
        Me.Label68.Text = "Block : "
        'txtPhase_Resident
        Me.txtPhase_Resident.CustomButton.Image = Nothing
        Me.txtPhase_Resident.CustomButton.Location = New System.Drawing.Point(213, 2)
        Me.txtPhase_Resident.CustomButton.Name = ""
        Me.txtPhase_Resident.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.txtPhase_Resident.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtPhase_Resident.CustomButton.TabIndex = 1
        Me.txtPhase_Resident.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtPhase_Resident.CustomButton.UseSelectable = True
        Me.txtPhase_Resident.CustomButton.Visible = False
        Me.txtPhase_Resident.DisplayIcon = True
        Me.txtPhase_Resident.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtPhase_Resident.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtPhase_Resident.Lines = New String(-1) {}
        Me.txtPhase_Resident.Location = New System.Drawing.Point(149, 165)
        Me.txtPhase_Resident.MaxLength = 45
        Me.txtPhase_Resident.Name = "txtPhase_Resident"
        Me.txtPhase_Resident.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPhase_Resident.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPhase_Resident.SelectedText = ""
        Me.txtPhase_Resident.SelectionLength = 0
        Me.txtPhase_Resident.SelectionStart = 0
        Me.txtPhase_Resident.ShortcutsEnabled = True
        Me.txtPhase_Resident.Size = New System.Drawing.Size(241, 30)
        Me.txtPhase_Resident.TabIndex = 302
        Me.txtPhase_Resident.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtPhase_Resident.UseCustomForeColor = True
        Me.txtPhase_Resident.UseSelectable = True
        Me.txtPhase_Resident.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtPhase_Resident.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        'Label73
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(89, 165)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(62, 21)
        Me.Label73.TabIndex = 303
        Me.Label73.Text = "Phase : "
        'Label75
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(8, 138)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(147, 21)
        Me.Label75.TabIndex = 301
        Me.Label75.Text = "Subdivision Name : "
        'txtProvince
        Me.txtProvince.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtProvince.FormattingEnabled = True
        Me.txtProvince.Location = New System.Drawing.Point(539, 59)
        Me.txtProvince.Name = "txtProvince"
        Me.txtProvince.Size = New System.Drawing.Size(239, 33)
        Me.txtProvince.TabIndex = 290
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(460, 63)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(77, 21)
        Me.Label24.TabIndex = 289
        Me.Label24.Text = "Province :"
        'txtMunicipality
        Me.txtMunicipality.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtMunicipality.FormattingEnabled = True
        Me.txtMunicipality.Location = New System.Drawing.Point(539, 25)
        Me.txtMunicipality.Name = "txtMunicipality"
        Me.txtMunicipality.Size = New System.Drawing.Size(239, 33)
        Me.txtMunicipality.TabIndex = 288
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(435, 32)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(106, 21)
        Me.Label23.TabIndex = 287
        Me.Label23.Text = "Municipality : "
        'txtBarangay
        Me.txtBarangay.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtBarangay.FormattingEnabled = True
        Me.txtBarangay.Location = New System.Drawing.Point(150, 89)
        Me.txtBarangay.Name = "txtBarangay"
        Me.txtBarangay.Size = New System.Drawing.Size(239, 33)
        Me.txtBarangay.TabIndex = 286
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(54, 89)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(89, 21)
        Me.Label22.TabIndex = 285
        Me.Label22.Text = "Barangay : "
        'txtSitio
        Me.txtSitio.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtSitio.FormattingEnabled = True
        Me.txtSitio.Location = New System.Drawing.Point(150, 55)
        Me.txtSitio.Name = "txtSitio"
        Me.txtSitio.Size = New System.Drawing.Size(239, 33)
        Me.txtSitio.TabIndex = 282
        'txtHourNo
        Me.txtHourNo.CustomButton.Image = Nothing
        Me.txtHourNo.CustomButton.Location = New System.Drawing.Point(212, 2)
        Me.txtHourNo.CustomButton.Name = ""
        Me.txtHourNo.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.txtHourNo.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtHourNo.CustomButton.TabIndex = 1
        Me.txtHourNo.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtHourNo.CustomButton.UseSelectable = True
        Me.txtHourNo.CustomButton.Visible = False
        Me.txtHourNo.DisplayIcon = True
        Me.txtHourNo.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtHourNo.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtHourNo.Lines = New String(-1) {}
        Me.txtHourNo.Location = New System.Drawing.Point(150, 24)
        Me.txtHourNo.MaxLength = 45
        Me.txtHourNo.Name = "txtHourNo"
        Me.txtHourNo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtHourNo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtHourNo.SelectedText = ""
        Me.txtHourNo.SelectionLength = 0
        Me.txtHourNo.SelectionStart = 0
        Me.txtHourNo.ShortcutsEnabled = True
        Me.txtHourNo.Size = New System.Drawing.Size(240, 30)
        Me.txtHourNo.TabIndex = 261
        Me.txtHourNo.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtHourNo.UseCustomForeColor = True
        Me.txtHourNo.UseSelectable = True
        Me.txtHourNo.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtHourNo.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(39, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 21)
        Me.Label9.TabIndex = 269
        Me.Label9.Text = "Sitio / Purok :"
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(21, 29)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(122, 21)
        Me.Label15.TabIndex = 268
        Me.Label15.Text = "House Number :"
        'GroupBox4
        Me.GroupBox4.BackColor = System.Drawing.Color.White
        Me.GroupBox4.Controls.Add(Me.txtVoter)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.txtReligion)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.TXTethnicity)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.txtOccupationType)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.txtOccupation)
        Me.GroupBox4.Controls.Add(Me.txtindigency)
        Me.GroupBox4.Controls.Add(Me.txtDialect)
        Me.GroupBox4.Controls.Add(Me.txtTypeofmarriage)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox4.Location = New System.Drawing.Point(22, 1551)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(807, 165)
        Me.GroupBox4.TabIndex = 275
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "OtherInformation"
        'txtVoter
        Me.txtVoter.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVoter.FormattingEnabled = True
        Me.txtVoter.Items.AddRange(New Object() {"", "YES", "NO"})
        Me.txtVoter.Location = New System.Drawing.Point(536, 119)
        Me.txtVoter.Name = "txtVoter"
        Me.txtVoter.Size = New System.Drawing.Size(236, 33)
        Me.txtVoter.TabIndex = 286
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(475, 130)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(55, 21)
        Me.Label16.TabIndex = 285
        Me.Label16.Text = "Voter :"
        'txtReligion
        Me.txtReligion.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtReligion.FormattingEnabled = True
        Me.txtReligion.Items.AddRange(New Object() {"", "Roman Catholic", "Buddist", "Christian", "Iglesia ni Cristo", "Born Again", "Muslim", "Methodist"})
        Me.txtReligion.Location = New System.Drawing.Point(150, 126)
        Me.txtReligion.Name = "txtReligion"
        Me.txtReligion.Size = New System.Drawing.Size(239, 33)
        Me.txtReligion.TabIndex = 290
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(72, 130)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(73, 21)
        Me.Label17.TabIndex = 289
        Me.Label17.Text = "Religion :"
        'TXTethnicity
        Me.TXTethnicity.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TXTethnicity.FormattingEnabled = True
        Me.TXTethnicity.Items.AddRange(New Object() {""})
        Me.TXTethnicity.Location = New System.Drawing.Point(536, 84)
        Me.TXTethnicity.Name = "TXTethnicity"
        Me.TXTethnicity.Size = New System.Drawing.Size(236, 33)
        Me.TXTethnicity.TabIndex = 282
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(453, 90)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(80, 21)
        Me.Label33.TabIndex = 269
        Me.Label33.Text = "Ethnicity : "
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'txtOccupationType
        Me.txtOccupationType.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtOccupationType.FormattingEnabled = True
        Me.txtOccupationType.Items.AddRange(New Object() {"", "Public", "Private"})
        Me.txtOccupationType.Location = New System.Drawing.Point(150, 92)
        Me.txtOccupationType.Name = "txtOccupationType"
        Me.txtOccupationType.Size = New System.Drawing.Size(239, 33)
        Me.txtOccupationType.TabIndex = 288
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(2, 97)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(144, 21)
        Me.Label41.TabIndex = 287
        Me.Label41.Text = "Type (Occupation) :"
        'txtOccupation
        Me.txtOccupation.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtOccupation.FormattingEnabled = True
        Me.txtOccupation.Items.AddRange(New Object() {"", "Business Person", "Doctor", "Driver", "Employee", "Farmer", "Laborer", "Midwife", "Nurse", "OFW", "Teacher", "None"})
        Me.txtOccupation.Location = New System.Drawing.Point(150, 58)
        Me.txtOccupation.Name = "txtOccupation"
        Me.txtOccupation.Size = New System.Drawing.Size(239, 33)
        Me.txtOccupation.TabIndex = 286
        'txtindigency
        Me.txtindigency.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtindigency.FormattingEnabled = True
        Me.txtindigency.Items.AddRange(New Object() {"", "YES", "NO"})
        Me.txtindigency.Location = New System.Drawing.Point(536, 16)
        Me.txtindigency.Name = "txtindigency"
        Me.txtindigency.Size = New System.Drawing.Size(236, 33)
        Me.txtindigency.TabIndex = 282
        'txtDialect
        Me.txtDialect.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtDialect.FormattingEnabled = True
        Me.txtDialect.Items.AddRange(New Object() {"", "English", "Kapampangan", "Tagalog", "Bisaya", "Ilocano"})
        Me.txtDialect.Location = New System.Drawing.Point(536, 50)
        Me.txtDialect.Name = "txtDialect"
        Me.txtDialect.Size = New System.Drawing.Size(236, 33)
        Me.txtDialect.TabIndex = 284
        'txtTypeofmarriage
        Me.txtTypeofmarriage.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtTypeofmarriage.FormattingEnabled = True
        Me.txtTypeofmarriage.Items.AddRange(New Object() {"", "Civil / Judge", "Church", "Tribal / Tradition", "Live in Partner", "Other"})
        Me.txtTypeofmarriage.Location = New System.Drawing.Point(150, 24)
        Me.txtTypeofmarriage.Name = "txtTypeofmarriage"
        Me.txtTypeofmarriage.Size = New System.Drawing.Size(239, 33)
        Me.txtTypeofmarriage.TabIndex = 281
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(10, 30)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(140, 21)
        Me.Label14.TabIndex = 278
        Me.Label14.Text = "Type of Marriage : "
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(465, 56)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(65, 21)
        Me.Label18.TabIndex = 272
        Me.Label18.Text = "Dialect :"
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(46, 61)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(97, 21)
        Me.Label19.TabIndex = 270
        Me.Label19.Text = "Occupation :"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(448, 22)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(84, 21)
        Me.Label21.TabIndex = 268
        Me.Label21.Text = "Indigency :"
        'GroupBox3
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.txtNationality)
        Me.GroupBox3.Controls.Add(Me.Label81)
        Me.GroupBox3.Controls.Add(Me.Label80)
        Me.GroupBox3.Controls.Add(Me.MetroTextBox1)
        Me.GroupBox3.Controls.Add(Me.txtCivilStatus)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.txtAge)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.txtSector)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label120)
        Me.GroupBox3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox3.Location = New System.Drawing.Point(421, 211)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(405, 204)
        Me.GroupBox3.TabIndex = 271
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "OtherInformation"
        'txtNationality
        Me.txtNationality.Enabled = False
        Me.txtNationality.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNationality.FormattingEnabled = True
        Me.txtNationality.Items.AddRange(New Object() {"", "Filipino"})
        Me.txtNationality.Location = New System.Drawing.Point(134, 90)
        Me.txtNationality.Name = "txtNationality"
        Me.txtNationality.Size = New System.Drawing.Size(239, 33)
        Me.txtNationality.TabIndex = 292
        Me.txtNationality.Text = "Filipino"
        'Label81
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(302, 57)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(71, 21)
        Me.Label81.TabIndex = 295
        Me.Label81.Text = "(Months)"
        'Label80
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(314, 28)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(58, 21)
        Me.Label80.TabIndex = 294
        Me.Label80.Text = "(Years)"
        'MetroTextBox1
        Me.MetroTextBox1.CustomButton.Image = Nothing
        Me.MetroTextBox1.CustomButton.Location = New System.Drawing.Point(141, 2)
        Me.MetroTextBox1.CustomButton.Name = ""
        Me.MetroTextBox1.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.MetroTextBox1.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTextBox1.CustomButton.TabIndex = 1
        Me.MetroTextBox1.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTextBox1.CustomButton.UseSelectable = True
        Me.MetroTextBox1.CustomButton.Visible = False
        Me.MetroTextBox1.DisplayIcon = True
        Me.MetroTextBox1.Enabled = False
        Me.MetroTextBox1.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.MetroTextBox1.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.MetroTextBox1.Lines = New String(-1) {}
        Me.MetroTextBox1.Location = New System.Drawing.Point(134, 59)
        Me.MetroTextBox1.MaxLength = 4
        Me.MetroTextBox1.Name = "MetroTextBox1"
        Me.MetroTextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox1.SelectedText = ""
        Me.MetroTextBox1.SelectionLength = 0
        Me.MetroTextBox1.SelectionStart = 0
        Me.MetroTextBox1.ShortcutsEnabled = True
        Me.MetroTextBox1.Size = New System.Drawing.Size(169, 30)
        Me.MetroTextBox1.TabIndex = 293
        Me.MetroTextBox1.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTextBox1.UseCustomForeColor = True
        Me.MetroTextBox1.UseSelectable = True
        Me.MetroTextBox1.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.MetroTextBox1.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        'txtCivilStatus
        Me.txtCivilStatus.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtCivilStatus.FormattingEnabled = True
        Me.txtCivilStatus.Items.AddRange(New Object() {"", "LIVE IN", "MARRIED", "SEPARATED", "SINGLE", "SINGLE MOM", "SOLO PARENT", "WIDOW", "SEPERATED/ANNULLED", "LIVING WITH PARTNER / COHABITATION", "WITH COMMON LAW PARTNER"})
        Me.txtCivilStatus.Location = New System.Drawing.Point(134, 124)
        Me.txtCivilStatus.Name = "txtCivilStatus"
        Me.txtCivilStatus.Size = New System.Drawing.Size(239, 33)
        Me.txtCivilStatus.TabIndex = 280
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(36, 96)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(95, 21)
        Me.Label42.TabIndex = 291
        Me.Label42.Text = "Nationality :"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(39, 129)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(97, 21)
        Me.Label13.TabIndex = 276
        Me.Label13.Text = "Civil Status : "
        'txtAge
        Me.txtAge.CustomButton.Image = Nothing
        Me.txtAge.CustomButton.Location = New System.Drawing.Point(141, 2)
        Me.txtAge.CustomButton.Name = ""
        Me.txtAge.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.txtAge.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtAge.CustomButton.TabIndex = 1
        Me.txtAge.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtAge.CustomButton.UseSelectable = True
        Me.txtAge.CustomButton.Visible = False
        Me.txtAge.DisplayIcon = True
        Me.txtAge.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtAge.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtAge.Lines = New String() {"0"}
        Me.txtAge.Location = New System.Drawing.Point(134, 27)
        Me.txtAge.MaxLength = 4
        Me.txtAge.Name = "txtAge"
        Me.txtAge.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAge.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAge.SelectedText = ""
        Me.txtAge.SelectionLength = 0
        Me.txtAge.SelectionStart = 0
        Me.txtAge.ShortcutsEnabled = True
        Me.txtAge.Size = New System.Drawing.Size(169, 30)
        Me.txtAge.TabIndex = 266
        Me.txtAge.Text = "0"
        Me.txtAge.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtAge.UseCustomForeColor = True
        Me.txtAge.UseSelectable = True
        Me.txtAge.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtAge.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(84, 31)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 21)
        Me.Label10.TabIndex = 269
        Me.Label10.Text = "Age :"
        'txtSector
        Me.txtSector.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtSector.FormattingEnabled = True
        Me.txtSector.Items.AddRange(New Object() {"", "Senior Citizen", "Solo Parent", "Out of School Youth", "In-School Youth", "", "Other"})
        Me.txtSector.Location = New System.Drawing.Point(134, 158)
        Me.txtSector.Name = "txtSector"
        Me.txtSector.Size = New System.Drawing.Size(239, 33)
        Me.txtSector.TabIndex = 283
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(3, 165)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(132, 21)
        Me.Label20.TabIndex = 269
        Me.Label20.Text = "Sector Affiliation :"
        'Label120
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Red
        Me.Label120.Location = New System.Drawing.Point(372, 27)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(23, 30)
        Me.Label120.TabIndex = 297
        Me.Label120.Text = "*"
        'Button1
        Me.Button1.BackColor = System.Drawing.Color.DarkCyan
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button1.FlatAppearance.BorderSize = 2
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(832, 278)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(222, 31)
        Me.Button1.TabIndex = 274
        Me.Button1.Text = "BROWSE"
        Me.Button1.UseVisualStyleBackColor = False
        'GroupBox1
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label125)
        Me.GroupBox1.Controls.Add(Me.Label124)
        Me.GroupBox1.Controls.Add(Me.TXTBIRTHPLACE)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.txtGender)
        Me.GroupBox1.Controls.Add(Me.txtBdate)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtSuffix)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.TXTCONTACT)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label123)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 211)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 204)
        Me.GroupBox1.TabIndex = 269
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Resident Information"
        'Label125
        Me.Label125.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Red
        Me.Label125.Location = New System.Drawing.Point(377, 59)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(19, 30)
        Me.Label125.TabIndex = 304
        Me.Label125.Text = "*"
        'Label124
        Me.Label124.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.Red
        Me.Label124.Location = New System.Drawing.Point(378, 127)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(19, 30)
        Me.Label124.TabIndex = 303
        Me.Label124.Text = "*"
        'TXTBIRTHPLACE
        Me.TXTBIRTHPLACE.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTBIRTHPLACE.FormattingEnabled = True
        Me.TXTBIRTHPLACE.Location = New System.Drawing.Point(152, 90)
        Me.TXTBIRTHPLACE.Name = "TXTBIRTHPLACE"
        Me.TXTBIRTHPLACE.Size = New System.Drawing.Size(224, 33)
        Me.TXTBIRTHPLACE.TabIndex = 299
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(59, 94)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(87, 21)
        Me.Label43.TabIndex = 298
        Me.Label43.Text = "Birthplace :"
        'txtGender
        Me.txtGender.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtGender.FormattingEnabled = True
        Me.txtGender.Items.AddRange(New Object() {"", "MALE", "FEMALE", "LGBTQ"})
        Me.txtGender.Location = New System.Drawing.Point(152, 56)
        Me.txtGender.Name = "txtGender"
        Me.txtGender.Size = New System.Drawing.Size(224, 33)
        Me.txtGender.TabIndex = 277
        'txtBdate
        Me.txtBdate.CustomFormat = ""
        Me.txtBdate.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtBdate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtBdate.Location = New System.Drawing.Point(153, 124)
        Me.txtBdate.Name = "txtBdate"
        Me.txtBdate.Size = New System.Drawing.Size(223, 33)
        Me.txtBdate.TabIndex = 279
        Me.txtBdate.Value = New Date(2009, 5, 1, 0, 0, 0, 0)
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(87, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 21)
        Me.Label5.TabIndex = 272
        Me.Label5.Text = "Suffix : "
        'txtSuffix
        Me.txtSuffix.CustomButton.Image = Nothing
        Me.txtSuffix.CustomButton.Location = New System.Drawing.Point(196, 2)
        Me.txtSuffix.CustomButton.Name = ""
        Me.txtSuffix.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.txtSuffix.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtSuffix.CustomButton.TabIndex = 1
        Me.txtSuffix.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtSuffix.CustomButton.UseSelectable = True
        Me.txtSuffix.CustomButton.Visible = False
        Me.txtSuffix.DisplayIcon = True
        Me.txtSuffix.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtSuffix.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtSuffix.Lines = New String(-1) {}
        Me.txtSuffix.Location = New System.Drawing.Point(152, 25)
        Me.txtSuffix.MaxLength = 99
        Me.txtSuffix.Name = "txtSuffix"
        Me.txtSuffix.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSuffix.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSuffix.SelectedText = ""
        Me.txtSuffix.SelectionLength = 0
        Me.txtSuffix.SelectionStart = 0
        Me.txtSuffix.ShortcutsEnabled = True
        Me.txtSuffix.Size = New System.Drawing.Size(224, 30)
        Me.txtSuffix.TabIndex = 271
        Me.txtSuffix.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtSuffix.UseCustomForeColor = True
        Me.txtSuffix.UseSelectable = True
        Me.txtSuffix.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtSuffix.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(78, 61)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 21)
        Me.Label11.TabIndex = 268
        Me.Label11.Text = "Gender :"
        'TXTCONTACT
        Me.TXTCONTACT.CustomButton.Image = Nothing
        Me.TXTCONTACT.CustomButton.Location = New System.Drawing.Point(196, 2)
        Me.TXTCONTACT.CustomButton.Name = ""
        Me.TXTCONTACT.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.TXTCONTACT.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.TXTCONTACT.CustomButton.TabIndex = 1
        Me.TXTCONTACT.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.TXTCONTACT.CustomButton.UseSelectable = True
        Me.TXTCONTACT.CustomButton.Visible = False
        Me.TXTCONTACT.DisplayIcon = True
        Me.TXTCONTACT.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.TXTCONTACT.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.TXTCONTACT.Lines = New String(-1) {}
        Me.TXTCONTACT.Location = New System.Drawing.Point(153, 158)
        Me.TXTCONTACT.MaxLength = 11
        Me.TXTCONTACT.Name = "TXTCONTACT"
        Me.TXTCONTACT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXTCONTACT.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TXTCONTACT.SelectedText = ""
        Me.TXTCONTACT.SelectionLength = 0
        Me.TXTCONTACT.SelectionStart = 0
        Me.TXTCONTACT.ShortcutsEnabled = True
        Me.TXTCONTACT.Size = New System.Drawing.Size(224, 30)
        Me.TXTCONTACT.TabIndex = 271
        Me.TXTCONTACT.Theme = MetroFramework.MetroThemeStyle.Light
        Me.TXTCONTACT.UseCustomForeColor = True
        Me.TXTCONTACT.UseSelectable = True
        Me.TXTCONTACT.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.TXTCONTACT.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(43, 131)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 21)
        Me.Label7.TabIndex = 270
        Me.Label7.Text = "Date of Birth :"
        'Label6
        Me.Label6.AutoSize = True
    End Sub
End Class

Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTalliesAndForm()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label32.Location = New System.Drawing.Point(704, 539)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(85, 13)
        Me.Label32.TabIndex = 58
        Me.Label32.Text = "10-50 (No Injury)"
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(697, 561)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(92, 13)
        Me.Label33.TabIndex = 59
        Me.Label33.Text = "Animal Complaints"
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(745, 604)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(44, 13)
        Me.Label34.TabIndex = 60
        Me.Label34.Text = "Reports"
        Me.NonObligatedCounty.FormattingEnabled = True
        Me.NonObligatedCounty.Items.AddRange(New Object() {"0", ".5", "1", "1.5", "2", "2.5", "3", "3.5", "4", "4.5", "5", "5.5", "6", "6.5", "7", "7.5", "8", "8.5", "9", "9.5", "10", "10.5", "11", "11.5", "12", "12.5", "13", "13.5", "14", "14.5", "15"})
        Me.NonObligatedCounty.Location = New System.Drawing.Point(643, 643)
        Me.NonObligatedCounty.MaxDropDownItems = 20
        Me.NonObligatedCounty.Name = "NonObligatedCounty"
        Me.NonObligatedCounty.Size = New System.Drawing.Size(43, 21)
        Me.NonObligatedCounty.TabIndex = 62
        Me.NonObligatedCity.FormattingEnabled = True
        Me.NonObligatedCity.Items.AddRange(New Object() {"0", ".5", "1", "1.5", "2", "2.5", "3", "3.5", "4", "4.5", "5", "5.5", "6", "6.5", "7", "7.5", "8", "8.5", "9", "9.5", "10", "10.5", "11", "11.5", "12", "12.5", "13", "13.5", "14", "14.5", "15"})
        Me.NonObligatedCity.Location = New System.Drawing.Point(600, 643)
        Me.NonObligatedCity.MaxDropDownItems = 20
        Me.NonObligatedCity.Name = "NonObligatedCity"
        Me.NonObligatedCity.Size = New System.Drawing.Size(43, 21)
        Me.NonObligatedCity.TabIndex = 61
        Me.CountyDistrict.FormattingEnabled = True
        Me.CountyDistrict.Items.AddRange(New Object() {"0", ".5", "1", "1.5", "2", "2.5", "3", "3.5", "4", "4.5", "5", "5.5", "6", "6.5", "7", "7.5", "8", "8.5", "9", "9.5", "10", "10.5", "11", "11.5", "12", "12.5", "13", "13.5", "14", "14.5", "15"})
        Me.CountyDistrict.Location = New System.Drawing.Point(831, 642)
        Me.CountyDistrict.MaxDropDownItems = 20
        Me.CountyDistrict.Name = "CountyDistrict"
        Me.CountyDistrict.Size = New System.Drawing.Size(43, 21)
        Me.CountyDistrict.TabIndex = 64
        Me.CityDistrict.FormattingEnabled = True
        Me.CityDistrict.Items.AddRange(New Object() {"0", ".5", "1", "1.5", "2", "2.5", "3", "3.5", "4", "4.5", "5", "5.5", "6", "6.5", "7", "7.5", "8", "8.5", "9", "9.5", "10", "10.5", "11", "11.5", "12", "12.5", "13", "13.5", "14", "14.5", "15"})
        Me.CityDistrict.Location = New System.Drawing.Point(790, 642)
        Me.CityDistrict.MaxDropDownItems = 20
        Me.CityDistrict.Name = "CityDistrict"
        Me.CityDistrict.Size = New System.Drawing.Size(43, 21)
        Me.CityDistrict.TabIndex = 63
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(515, 602)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(85, 13)
        Me.Label35.TabIndex = 65
        Me.Label35.Text = "Verbal Warnings"
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(690, 626)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(99, 13)
        Me.Label36.TabIndex = 66
        Me.Label36.Text = "Justice Court Hours"
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(690, 647)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(99, 13)
        Me.Label37.TabIndex = 67
        Me.Label37.Text = "Dictrict Court Hours"
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(4, 630)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(155, 45)
        Me.PictureBox1.TabIndex = 83
        Me.PictureBox1.TabStop = False
        Me.Button2.Location = New System.Drawing.Point(180, 641)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(137, 23)
        Me.Button2.TabIndex = 84
        Me.Button2.Text = "Export to Excel and Print"
        Me.Button2.UseVisualStyleBackColor = True
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(396, 246)
        Me.ReportViewer1.TabIndex = 0
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(654, 11)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 13)
        Me.Label12.TabIndex = 198
        Me.Label12.Text = "Supervisor"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Sheriff", "Harlow", "T. Brenner", "Vance"})
        Me.ComboBox1.Location = New System.Drawing.Point(714, 8)
        Me.ComboBox1.MaxDropDownItems = 15
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(75, 21)
        Me.ComboBox1.TabIndex = 199
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(902, 701)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.CountyDistrict)
        Me.Controls.Add(Me.CityDistrict)
        Me.Controls.Add(Me.NonObligatedCounty)
        Me.Controls.Add(Me.NonObligatedCity)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.CityJustice)
        Me.Controls.Add(Me.ReportsCity)
        Me.Controls.Add(Me.PremCity)
        Me.Controls.Add(Me.AnimalCity)
        Me.Controls.Add(Me.PDCity)
        Me.Controls.Add(Me.PICity)
        Me.Controls.Add(Me.DUICity)
        Me.Controls.Add(Me.ArrestsCity)
        Me.Controls.Add(Me.CountyJustice)
        Me.Controls.Add(Me.ReportsCounty)
        Me.Controls.Add(Me.PremCounty)
        Me.Controls.Add(Me.AnimalCounty)
        Me.Controls.Add(Me.PDCounty)
        Me.Controls.Add(Me.PICounty)
        Me.Controls.Add(Me.DUICounty)
        Me.Controls.Add(Me.ArrestsCounty)
        Me.Controls.Add(Me.ObligatedCounty)
        Me.Controls.Add(Me.VerbalCounty)
        Me.Controls.Add(Me.WrittenCounty)
        Me.Controls.Add(Me.NonMovingCounty)
        Me.Controls.Add(Me.MovingCounty)
        Me.Controls.Add(Me.AssistCounty)
        Me.Controls.Add(Me.SICounty)
        Me.Controls.Add(Me.DispatchCounty)
        Me.Controls.Add(Me.ObligatedCity)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.VerbalCity)
        Me.Controls.Add(Me.WrittenCity)
        Me.Controls.Add(Me.NonMovingCity)
        Me.Controls.Add(Me.MovingCity)
        Me.Controls.Add(Me.AssistCity)
        Me.Controls.Add(Me.SICity)
        Me.Controls.Add(Me.DispatchCity)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Daily Log"
        Me.TabControl1.ResumeLayout(False)
        Me.DailyLog.ResumeLayout(False)
        Me.DailyLog.PerformLayout()
        Me.FuelLog.ResumeLayout(False)
        Me.FuelLog.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

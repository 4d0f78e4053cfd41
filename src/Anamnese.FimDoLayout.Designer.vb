Partial Class Anamnese
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Anamnese))
        '
        'CheckBox170
        '
        Me.CheckBox170.Name = "CheckBox170"
        Me.CheckBox170.UseVisualStyleBackColor = True
        '
        'CheckBox171
        '
        resources.ApplyResources(Me.CheckBox171, "CheckBox171")
        Me.CheckBox171.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox171.Name = "CheckBox171"
        Me.CheckBox171.UseVisualStyleBackColor = True
        '
        'CheckBox172
        '
        resources.ApplyResources(Me.CheckBox172, "CheckBox172")
        Me.CheckBox172.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox172.Name = "CheckBox172"
        Me.CheckBox172.UseVisualStyleBackColor = True
        '
        'CheckBox173
        '
        resources.ApplyResources(Me.CheckBox173, "CheckBox173")
        Me.CheckBox173.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox173.Name = "CheckBox173"
        Me.CheckBox173.UseVisualStyleBackColor = True
        '
        'Label165
        '
        resources.ApplyResources(Me.Label165, "Label165")
        Me.Label165.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label165.Name = "Label165"
        '
        'TextBox12
        '
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.Name = "TextBox12"
        '
        'Label166
        '
        resources.ApplyResources(Me.Label166, "Label166")
        Me.Label166.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label166.Name = "Label166"
        '
        'TableLayoutPanel112
        '
        Me.TableLayoutPanel112.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TableLayoutPanel112, "TableLayoutPanel112")
        Me.TableLayoutPanel112.Controls.Add(Me.RadioButton197, 1, 0)
        Me.TableLayoutPanel112.Controls.Add(Me.RadioButton198, 2, 0)
        Me.TableLayoutPanel112.Controls.Add(Me.Label167, 0, 0)
        Me.TableLayoutPanel112.Name = "TableLayoutPanel112"
        '
        'RadioButton197
        '
        resources.ApplyResources(Me.RadioButton197, "RadioButton197")
        Me.RadioButton197.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton197.Name = "RadioButton197"
        Me.RadioButton197.UseVisualStyleBackColor = True
        '
        'RadioButton198
        '
        resources.ApplyResources(Me.RadioButton198, "RadioButton198")
        Me.RadioButton198.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton198.Name = "RadioButton198"
        Me.RadioButton198.UseVisualStyleBackColor = True
        '
        'Label167
        '
        resources.ApplyResources(Me.Label167, "Label167")
        Me.Label167.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label167.Name = "Label167"
        '
        'TableLayoutPanel113
        '
        Me.TableLayoutPanel113.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TableLayoutPanel113, "TableLayoutPanel113")
        Me.TableLayoutPanel113.Controls.Add(Me.RadioButton199, 1, 0)
        Me.TableLayoutPanel113.Controls.Add(Me.RadioButton200, 2, 0)
        Me.TableLayoutPanel113.Controls.Add(Me.Label168, 0, 0)
        Me.TableLayoutPanel113.Name = "TableLayoutPanel113"
        '
        'RadioButton199
        '
        resources.ApplyResources(Me.RadioButton199, "RadioButton199")
        Me.RadioButton199.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton199.Name = "RadioButton199"
        Me.RadioButton199.UseVisualStyleBackColor = True
        '
        'RadioButton200
        '
        resources.ApplyResources(Me.RadioButton200, "RadioButton200")
        Me.RadioButton200.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton200.Name = "RadioButton200"
        Me.RadioButton200.UseVisualStyleBackColor = True
        '
        'Label168
        '
        resources.ApplyResources(Me.Label168, "Label168")
        Me.Label168.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label168.Name = "Label168"
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        '
        'unir
        '
        resources.ApplyResources(Me.unir, "unir")
        Me.unir.Name = "unir"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        resources.ApplyResources(Me.PrintPreviewDialog1, "PrintPreviewDialog1")
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        '
        'QRibbonCaption1
        '
        Me.QRibbonCaption1.BackgroundImageAlign = Qios.DevSuite.Components.QImageAlign.Tile
        Me.QRibbonCaption1.CaptionFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QRibbonCaption1.ColorScheme.CurrentTheme = "LunaBlue"
        Me.QRibbonCaption1.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.QRibbonCaption1.ColorScheme.RibbonCaptionBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.QRibbonCaption1.ColorScheme.RibbonCaptionBackground2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QRibbonCaption1.Items.Add(Me.QCompositeMarkupText1)
        resources.ApplyResources(Me.QRibbonCaption1, "QRibbonCaption1")
        Me.QRibbonCaption1.Name = "QRibbonCaption1"
        Me.QCompositeMarkupText1.ItemName = ""
        '
        'QCompositeMarkupText1
        '
        resources.ApplyResources(Me.QCompositeMarkupText1, "QCompositeMarkupText1")
        '
        'Anamnese
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ControlBox = False
        Me.Controls.Add(Me.QRibbonCaption1)
        Me.Controls.Add(Me.unir)
        Me.Controls.Add(Me.dt)
        Me.Controls.Add(Me.tud)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.tabe1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label20)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Anamnese"
        Me.ShowInTaskbar = False
        Me.tabe1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.tabe2.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.escala, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage23.ResumeLayout(False)
        Me.TabPage23.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.TabPage25.ResumeLayout(False)
        Me.TabPage25.PerformLayout()
        Me.TabPage24.ResumeLayout(False)
        Me.TabPage24.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.TabPage26.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LIN.ResumeLayout(False)
        Me.TabPage18.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage19.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage20.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TableLayoutPanel47.ResumeLayout(False)
        Me.TableLayoutPanel48.ResumeLayout(False)
        Me.TableLayoutPanel49.ResumeLayout(False)
        Me.TableLayoutPanel50.ResumeLayout(False)
        Me.TableLayoutPanel68.ResumeLayout(False)
        Me.TableLayoutPanel60.ResumeLayout(False)
        Me.TableLayoutPanel61.ResumeLayout(False)
        Me.TableLayoutPanel62.ResumeLayout(False)
        Me.TableLayoutPanel63.ResumeLayout(False)
        Me.TableLayoutPanel64.ResumeLayout(False)
        Me.TableLayoutPanel65.ResumeLayout(False)
        Me.TableLayoutPanel66.ResumeLayout(False)
        Me.TableLayoutPanel67.ResumeLayout(False)
        Me.TableLayoutPanel51.ResumeLayout(False)
        Me.TableLayoutPanel52.ResumeLayout(False)
        Me.TableLayoutPanel53.ResumeLayout(False)
        Me.TableLayoutPanel54.ResumeLayout(False)
        Me.TableLayoutPanel55.ResumeLayout(False)
        Me.TableLayoutPanel56.ResumeLayout(False)
        Me.TableLayoutPanel57.ResumeLayout(False)
        Me.TableLayoutPanel58.ResumeLayout(False)
        Me.TableLayoutPanel59.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TableLayoutPanel34.ResumeLayout(False)
        Me.TableLayoutPanel35.ResumeLayout(False)
        Me.TableLayoutPanel33.ResumeLayout(False)
        Me.TableLayoutPanel36.ResumeLayout(False)
        Me.TableLayoutPanel38.ResumeLayout(False)
        Me.TableLayoutPanel42.ResumeLayout(False)
        Me.TableLayoutPanel41.ResumeLayout(False)
        Me.TableLayoutPanel40.ResumeLayout(False)
        Me.TableLayoutPanel39.ResumeLayout(False)
        Me.TableLayoutPanel46.ResumeLayout(False)
        Me.TableLayoutPanel45.ResumeLayout(False)
        Me.TableLayoutPanel44.ResumeLayout(False)
        Me.TableLayoutPanel43.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.TableLayoutPanel69.ResumeLayout(False)
        Me.TableLayoutPanel70.ResumeLayout(False)
        Me.TableLayoutPanel71.ResumeLayout(False)
        Me.TableLayoutPanel72.ResumeLayout(False)
        Me.TableLayoutPanel73.ResumeLayout(False)
        Me.TableLayoutPanel74.ResumeLayout(False)
        Me.TableLayoutPanel75.ResumeLayout(False)
        Me.TableLayoutPanel76.ResumeLayout(False)
        Me.TableLayoutPanel77.ResumeLayout(False)
        Me.TableLayoutPanel78.ResumeLayout(False)
        Me.TableLayoutPanel79.ResumeLayout(False)
        Me.TableLayoutPanel80.ResumeLayout(False)
        Me.TableLayoutPanel81.ResumeLayout(False)
        Me.TableLayoutPanel82.ResumeLayout(False)
        Me.TableLayoutPanel83.ResumeLayout(False)
        Me.TableLayoutPanel84.ResumeLayout(False)
        Me.TableLayoutPanel85.ResumeLayout(False)
        Me.TableLayoutPanel86.ResumeLayout(False)
        Me.TableLayoutPanel87.ResumeLayout(False)
        Me.TableLayoutPanel88.ResumeLayout(False)
        Me.TableLayoutPanel89.ResumeLayout(False)
        Me.TableLayoutPanel90.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.TableLayoutPanel25.ResumeLayout(False)
        Me.TableLayoutPanel26.ResumeLayout(False)
        Me.TableLayoutPanel27.ResumeLayout(False)
        Me.TableLayoutPanel28.ResumeLayout(False)
        Me.TableLayoutPanel29.ResumeLayout(False)
        Me.TableLayoutPanel30.ResumeLayout(False)
        Me.TableLayoutPanel31.ResumeLayout(False)
        Me.TableLayoutPanel32.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel21.ResumeLayout(False)
        Me.TableLayoutPanel22.ResumeLayout(False)
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.TableLayoutPanel24.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.tratei.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage22.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage21.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.TableLayoutPanel37.ResumeLayout(False)
        Me.TableLayoutPanel107.ResumeLayout(False)
        Me.TableLayoutPanel107.PerformLayout()
        Me.TableLayoutPanel108.ResumeLayout(False)
        Me.TableLayoutPanel108.PerformLayout()
        Me.TableLayoutPanel109.ResumeLayout(False)
        Me.TableLayoutPanel110.ResumeLayout(False)
        Me.TableLayoutPanel111.ResumeLayout(False)
        Me.TableLayoutPanel112.ResumeLayout(False)
        Me.TableLayoutPanel112.PerformLayout()
        Me.TableLayoutPanel113.ResumeLayout(False)
        Me.TableLayoutPanel113.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QRibbonCaption1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

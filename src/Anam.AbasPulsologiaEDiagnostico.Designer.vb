Partial Class Anam
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Anam))
        Me.TableLayoutPanel31.Controls.Add(Me.RadioButton59, 0, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.RadioButton60, 1, 0)
        Me.TableLayoutPanel31.Name = "TableLayoutPanel31"
        resources.ApplyResources(Me.RadioButton58, "RadioButton58")
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.TabStop = True
        Me.RadioButton58.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton59, "RadioButton59")
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.TabStop = True
        Me.RadioButton59.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton60, "RadioButton60")
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.TabStop = True
        Me.RadioButton60.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TableLayoutPanel32, "TableLayoutPanel32")
        Me.TableLayoutPanel32.Controls.Add(Me.Label234, 0, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.Label232, 6, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.Label227, 5, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.Label223, 4, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.Label220, 2, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.Label216, 1, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.Label48, 6, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label49, 5, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label50, 4, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label51, 2, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label52, 1, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label53, 0, 0)
        Me.TableLayoutPanel32.Name = "TableLayoutPanel32"
        resources.ApplyResources(Me.Label234, "Label234")
        Me.Label234.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label234.Name = "Label234"
        resources.ApplyResources(Me.Label232, "Label232")
        Me.Label232.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label232.Name = "Label232"
        resources.ApplyResources(Me.Label227, "Label227")
        Me.Label227.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label227.Name = "Label227"
        resources.ApplyResources(Me.Label223, "Label223")
        Me.Label223.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label223.Name = "Label223"
        resources.ApplyResources(Me.Label220, "Label220")
        Me.Label220.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label220.Name = "Label220"
        resources.ApplyResources(Me.Label216, "Label216")
        Me.Label216.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label216.Name = "Label216"
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label48.Name = "Label48"
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label49.Name = "Label49"
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label50.Name = "Label50"
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label51.Name = "Label51"
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label52.Name = "Label52"
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label53.Name = "Label53"
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label42.Name = "Label42"
        Me.GroupBox19.Controls.Add(Me.Button7)
        Me.GroupBox19.Controls.Add(Me.Button8)
        Me.GroupBox19.Controls.Add(Me.Button9)
        Me.GroupBox19.Controls.Add(Me.TableLayoutPanel17)
        Me.GroupBox19.Controls.Add(Me.TableLayoutPanel18)
        Me.GroupBox19.Controls.Add(Me.TableLayoutPanel19)
        Me.GroupBox19.Controls.Add(Me.TableLayoutPanel20)
        Me.GroupBox19.Controls.Add(Me.TableLayoutPanel21)
        Me.GroupBox19.Controls.Add(Me.TableLayoutPanel22)
        Me.GroupBox19.Controls.Add(Me.TableLayoutPanel23)
        Me.GroupBox19.Controls.Add(Me.TableLayoutPanel24)
        Me.GroupBox19.Controls.Add(Me.Label30)
        resources.ApplyResources(Me.GroupBox19, "GroupBox19")
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.TabStop = False
        Me.Button7.BackColor = System.Drawing.Color.Tomato
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button8.BackColor = System.Drawing.Color.Tomato
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button8, "Button8")
        Me.Button8.Name = "Button8"
        Me.Button8.UseVisualStyleBackColor = False
        Me.Button9.BackColor = System.Drawing.Color.Tomato
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button9, "Button9")
        Me.Button9.Name = "Button9"
        Me.Button9.UseVisualStyleBackColor = False
        Me.TableLayoutPanel17.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TableLayoutPanel17, "TableLayoutPanel17")
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton31, 2, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton32, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton33, 1, 0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        resources.ApplyResources(Me.RadioButton31, "RadioButton31")
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.TabStop = True
        Me.RadioButton31.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton32, "RadioButton32")
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.TabStop = True
        Me.RadioButton32.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton33, "RadioButton33")
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.TabStop = True
        Me.RadioButton33.UseVisualStyleBackColor = True
        Me.TableLayoutPanel18.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TableLayoutPanel18, "TableLayoutPanel18")
        Me.TableLayoutPanel18.Controls.Add(Me.Label31, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.RadioButton34, 1, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.RadioButton35, 2, 0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Name = "Label31"
        resources.ApplyResources(Me.RadioButton34, "RadioButton34")
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.TabStop = True
        Me.RadioButton34.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton35, "RadioButton35")
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.TabStop = True
        Me.RadioButton35.UseVisualStyleBackColor = True
        Me.TableLayoutPanel19.BackColor = System.Drawing.Color.Yellow
        resources.ApplyResources(Me.TableLayoutPanel19, "TableLayoutPanel19")
        Me.TableLayoutPanel19.Controls.Add(Me.Label32, 0, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.RadioButton36, 1, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.RadioButton37, 2, 0)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label32.Name = "Label32"
        resources.ApplyResources(Me.RadioButton36, "RadioButton36")
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.TabStop = True
        Me.RadioButton36.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton37, "RadioButton37")
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.TabStop = True
        Me.RadioButton37.UseVisualStyleBackColor = True
        Me.TableLayoutPanel20.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TableLayoutPanel20, "TableLayoutPanel20")
        Me.TableLayoutPanel20.Controls.Add(Me.RadioButton38, 1, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.RadioButton39, 2, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label33, 0, 0)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        resources.ApplyResources(Me.RadioButton38, "RadioButton38")
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.TabStop = True
        Me.RadioButton38.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton39, "RadioButton39")
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.TabStop = True
        Me.RadioButton39.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label33.Name = "Label33"
        Me.TableLayoutPanel21.BackColor = System.Drawing.Color.Yellow
        resources.ApplyResources(Me.TableLayoutPanel21, "TableLayoutPanel21")
        Me.TableLayoutPanel21.Controls.Add(Me.RadioButton40, 2, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.RadioButton41, 0, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.RadioButton42, 1, 0)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        resources.ApplyResources(Me.RadioButton40, "RadioButton40")
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.TabStop = True
        Me.RadioButton40.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton41, "RadioButton41")
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.TabStop = True
        Me.RadioButton41.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton42, "RadioButton42")
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.TabStop = True
        Me.RadioButton42.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TableLayoutPanel22, "TableLayoutPanel22")
        Me.TableLayoutPanel22.Controls.Add(Me.Label34, 2, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.Label35, 0, 0)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label34.Name = "Label34"
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label35.Name = "Label35"
        Me.TableLayoutPanel23.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TableLayoutPanel23, "TableLayoutPanel23")
        Me.TableLayoutPanel23.Controls.Add(Me.RadioButton43, 2, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.RadioButton44, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.RadioButton45, 1, 0)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        resources.ApplyResources(Me.RadioButton43, "RadioButton43")
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.TabStop = True
        Me.RadioButton43.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton44, "RadioButton44")
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.TabStop = True
        Me.RadioButton44.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton45, "RadioButton45")
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.TabStop = True
        Me.RadioButton45.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TableLayoutPanel24, "TableLayoutPanel24")
        Me.TableLayoutPanel24.Controls.Add(Me.Label230, 6, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.Label226, 5, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.Label222, 4, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.Label218, 2, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.Label214, 3, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label188, 0, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.Label36, 6, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label37, 5, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label38, 4, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label39, 2, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label40, 1, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label41, 0, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label210, 1, 1)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        resources.ApplyResources(Me.Label230, "Label230")
        Me.Label230.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label230.Name = "Label230"
        resources.ApplyResources(Me.Label226, "Label226")
        Me.Label226.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label226.Name = "Label226"
        resources.ApplyResources(Me.Label222, "Label222")
        Me.Label222.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label222.Name = "Label222"
        resources.ApplyResources(Me.Label218, "Label218")
        Me.Label218.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label218.Name = "Label218"
        resources.ApplyResources(Me.Label214, "Label214")
        Me.Label214.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label214.Name = "Label214"
        resources.ApplyResources(Me.Label188, "Label188")
        Me.Label188.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label188.Name = "Label188"
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label36.Name = "Label36"
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label37.Name = "Label37"
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label38.Name = "Label38"
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label39.Name = "Label39"
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label40.Name = "Label40"
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label41.Name = "Label41"
        resources.ApplyResources(Me.Label210, "Label210")
        Me.Label210.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label210.Name = "Label210"
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label30.Name = "Label30"
        Me.GroupBox18.Controls.Add(Me.Button13)
        Me.GroupBox18.Controls.Add(Me.Button14)
        Me.GroupBox18.Controls.Add(Me.Button15)
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel9)
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel10)
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel11)
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel12)
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel13)
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel14)
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel15)
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel16)
        Me.GroupBox18.Controls.Add(Me.Label17)
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        Me.Button13.BackColor = System.Drawing.Color.Tomato
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button13, "Button13")
        Me.Button13.Name = "Button13"
        Me.Button13.UseVisualStyleBackColor = False
        Me.Button14.BackColor = System.Drawing.Color.Tomato
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button14, "Button14")
        Me.Button14.Name = "Button14"
        Me.Button14.UseVisualStyleBackColor = False
        Me.Button15.BackColor = System.Drawing.Color.Tomato
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button15, "Button15")
        Me.Button15.Name = "Button15"
        Me.Button15.UseVisualStyleBackColor = False
        Me.TableLayoutPanel9.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TableLayoutPanel9, "TableLayoutPanel9")
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButton16, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButton17, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButton18, 1, 0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        resources.ApplyResources(Me.RadioButton16, "RadioButton16")
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton17, "RadioButton17")
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton18, "RadioButton18")
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.UseVisualStyleBackColor = True
        Me.TableLayoutPanel10.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TableLayoutPanel10, "TableLayoutPanel10")
        Me.TableLayoutPanel10.Controls.Add(Me.Label18, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.RadioButton19, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.RadioButton20, 2, 0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Name = "Label18"
        resources.ApplyResources(Me.RadioButton19, "RadioButton19")
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton20, "RadioButton20")
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.UseVisualStyleBackColor = True
        Me.TableLayoutPanel11.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.TableLayoutPanel11, "TableLayoutPanel11")
        Me.TableLayoutPanel11.Controls.Add(Me.Label19, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton21, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton22, 2, 0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label19.Name = "Label19"
        resources.ApplyResources(Me.RadioButton21, "RadioButton21")
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton22, "RadioButton22")
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.UseVisualStyleBackColor = True
        Me.TableLayoutPanel12.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TableLayoutPanel12, "TableLayoutPanel12")
        Me.TableLayoutPanel12.Controls.Add(Me.RadioButton23, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.RadioButton24, 2, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.Label21, 0, 0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        resources.ApplyResources(Me.RadioButton23, "RadioButton23")
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton24, "RadioButton24")
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Name = "Label21"
        Me.TableLayoutPanel13.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.TableLayoutPanel13, "TableLayoutPanel13")
        Me.TableLayoutPanel13.Controls.Add(Me.RadioButton25, 2, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.RadioButton26, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.RadioButton27, 1, 0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        resources.ApplyResources(Me.RadioButton25, "RadioButton25")
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton26, "RadioButton26")
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton27, "RadioButton27")
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TableLayoutPanel14, "TableLayoutPanel14")
        Me.TableLayoutPanel14.Controls.Add(Me.Label22, 2, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label23, 0, 0)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label22.Name = "Label22"
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label23.Name = "Label23"
        Me.TableLayoutPanel15.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TableLayoutPanel15, "TableLayoutPanel15")
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton28, 2, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton29, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton30, 1, 0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        resources.ApplyResources(Me.RadioButton28, "RadioButton28")
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton29, "RadioButton29")
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton30, "RadioButton30")
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TableLayoutPanel16, "TableLayoutPanel16")
        Me.TableLayoutPanel16.Controls.Add(Me.Label233, 0, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label231, 6, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label228, 5, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label224, 4, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label219, 2, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label215, 1, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label24, 6, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label25, 5, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label26, 4, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label27, 2, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label28, 1, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label29, 0, 0)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        resources.ApplyResources(Me.Label233, "Label233")
        Me.Label233.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label233.Name = "Label233"
        resources.ApplyResources(Me.Label231, "Label231")
        Me.Label231.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label231.Name = "Label231"
        resources.ApplyResources(Me.Label228, "Label228")
        Me.Label228.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label228.Name = "Label228"
        resources.ApplyResources(Me.Label224, "Label224")
        Me.Label224.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label224.Name = "Label224"
        resources.ApplyResources(Me.Label219, "Label219")
        Me.Label219.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label219.Name = "Label219"
        resources.ApplyResources(Me.Label215, "Label215")
        Me.Label215.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label215.Name = "Label215"
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label24.Name = "Label24"
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label25.Name = "Label25"
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label26.Name = "Label26"
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label27.Name = "Label27"
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label28.Name = "Label28"
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label29.Name = "Label29"
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label17.Name = "Label17"
        Me.GroupBox17.Controls.Add(Me.Button5)
        Me.GroupBox17.Controls.Add(Me.Button3)
        Me.GroupBox17.Controls.Add(Me.Button2)
        Me.GroupBox17.Controls.Add(Me.Label16)
        Me.GroupBox17.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox17.Controls.Add(Me.TableLayoutPanel8)
        Me.GroupBox17.Controls.Add(Me.TableLayoutPanel7)
        Me.GroupBox17.Controls.Add(Me.TableLayoutPanel6)
        Me.GroupBox17.Controls.Add(Me.TableLayoutPanel4)
        Me.GroupBox17.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox17.Controls.Add(Me.TableLayoutPanel5)
        Me.GroupBox17.Controls.Add(Me.TableLayoutPanel1)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        Me.Button5.BackColor = System.Drawing.Color.Tomato
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = False
        Me.Button3.BackColor = System.Drawing.Color.Tomato
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button2.BackColor = System.Drawing.Color.Tomato
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label16.Name = "Label16"
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButton3, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButton7, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButton12, 1, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        resources.ApplyResources(Me.RadioButton3, "RadioButton3")
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton7, "RadioButton7")
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton12, "RadioButton12")
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.UseVisualStyleBackColor = True
        Me.TableLayoutPanel8.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TableLayoutPanel8, "TableLayoutPanel8")
        Me.TableLayoutPanel8.Controls.Add(Me.Label14, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.RadioButton10, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.RadioButton11, 2, 0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Name = "Label14"
        resources.ApplyResources(Me.RadioButton10, "RadioButton10")
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton11, "RadioButton11")
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.UseVisualStyleBackColor = True
        Me.TableLayoutPanel7.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.TableLayoutPanel7, "TableLayoutPanel7")
        Me.TableLayoutPanel7.Controls.Add(Me.Label15, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RadioButton8, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RadioButton9, 2, 0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label15.Name = "Label15"
        resources.ApplyResources(Me.RadioButton8, "RadioButton8")
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton9, "RadioButton9")
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.UseVisualStyleBackColor = True
        Me.TableLayoutPanel6.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TableLayoutPanel6, "TableLayoutPanel6")
        Me.TableLayoutPanel6.Controls.Add(Me.RadioButton1, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.RadioButton2, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label121, 0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        resources.ApplyResources(Me.RadioButton1, "RadioButton1")
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton2, "RadioButton2")
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.ForeColor = System.Drawing.Color.White
        Me.Label121.Name = "Label121"
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel4.Controls.Add(Me.RadioButton13, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.RadioButton14, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.RadioButton15, 1, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        resources.ApplyResources(Me.RadioButton13, "RadioButton13")
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton14, "RadioButton14")
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton15, "RadioButton15")
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Label122, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label123, 0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label122.Name = "Label122"
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label123.Name = "Label123"
        Me.TableLayoutPanel5.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TableLayoutPanel5, "TableLayoutPanel5")
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton6, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton4, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton5, 1, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        resources.ApplyResources(Me.RadioButton6, "RadioButton6")
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton4, "RadioButton4")
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton5, "RadioButton5")
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Label229, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label225, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label221, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label217, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label197, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label212, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label213, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label124, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label136, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label137, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label138, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label139, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label140, 0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        resources.ApplyResources(Me.Label229, "Label229")
        Me.Label229.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label229.Name = "Label229"
        resources.ApplyResources(Me.Label225, "Label225")
        Me.Label225.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label225.Name = "Label225"
        resources.ApplyResources(Me.Label221, "Label221")
        Me.Label221.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label221.Name = "Label221"
        resources.ApplyResources(Me.Label217, "Label217")
        Me.Label217.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label217.Name = "Label217"
        resources.ApplyResources(Me.Label197, "Label197")
        Me.Label197.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label197.Name = "Label197"
        resources.ApplyResources(Me.Label212, "Label212")
        Me.Label212.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label212.Name = "Label212"
        resources.ApplyResources(Me.Label213, "Label213")
        Me.Label213.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label213.Name = "Label213"
        resources.ApplyResources(Me.Label124, "Label124")
        Me.Label124.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label124.Name = "Label124"
        resources.ApplyResources(Me.Label136, "Label136")
        Me.Label136.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label136.Name = "Label136"
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label137.Name = "Label137"
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label138.Name = "Label138"
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label139.Name = "Label139"
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label140.Name = "Label140"
        Me.QTabPage7.ButtonOrder = 6
        Me.QTabPage7.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage7.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage7.Controls.Add(Me.fundu6)
        resources.ApplyResources(Me.QTabPage7, "QTabPage7")
        Me.QTabPage7.Name = "QTabPage7"
        Me.QTabPage7.PersistGuid = New System.Guid("e6aa4ae5-47e8-42f8-999e-03dc5fc1bf38")
        Me.fundu6.Controls.Add(Me.tratei)
        resources.ApplyResources(Me.fundu6, "fundu6")
        Me.fundu6.Name = "fundu6"
        Me.tratei.ActiveTabPage = Me.QTabPage11
        Me.tratei.ColorScheme.TabButtonActiveBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.tratei.ColorScheme.TabButtonActiveBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.tratei.ColorScheme.TabButtonActiveBorder.SetColor("LunaBlue", System.Drawing.Color.Red, False)
        Me.tratei.Controls.Add(Me.QTabPage11)
        Me.tratei.Controls.Add(Me.QTabPage12)
        Me.tratei.Controls.Add(Me.QTabPage13)
        resources.ApplyResources(Me.tratei, "tratei")
        Me.tratei.Name = "tratei"
        Me.tratei.PersistGuid = New System.Guid("c2398775-c91f-434c-a39d-65f670496a85")
        Me.tratei.TabStripTopConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(True, False, False, True)
        Me.tratei.TabStripTopConfiguration.SizeBehavior = CType(14, Qios.DevSuite.Components.QTabStripSizeBehaviors)
        Me.tratei.ToolTipConfiguration.ShowOnHover = False
        Me.QTabPage11.ButtonOrder = 0
        Me.QTabPage11.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage11.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage11.Controls.Add(Me.Panel4)
        resources.ApplyResources(Me.QTabPage11, "QTabPage11")
        Me.QTabPage11.Name = "QTabPage11"
        Me.QTabPage11.PersistGuid = New System.Guid("1e1789d6-5303-4df8-af9c-d8d426321226")
        Me.Panel4.Controls.Add(Me.Myang)
        Me.Panel4.Controls.Add(Me.Myin)
        Me.Panel4.Controls.Add(Me.yinmais)
        Me.Panel4.Controls.Add(Me.yangmais)
        Me.Panel4.Controls.Add(Me.GroupBox9)
        Me.Panel4.Controls.Add(Me.MaskedTextBox21)
        Me.Panel4.Controls.Add(Me.MaskedTextBox22)
        Me.Panel4.Controls.Add(Me.MaskedTextBox23)
        Me.Panel4.Controls.Add(Me.MaskedTextBox24)
        Me.Panel4.Controls.Add(Me.MaskedTextBox17)
        Me.Panel4.Controls.Add(Me.MaskedTextBox18)
        Me.Panel4.Controls.Add(Me.MaskedTextBox19)
        Me.Panel4.Controls.Add(Me.MaskedTextBox20)
        Me.Panel4.Controls.Add(Me.MaskedTextBox13)
        Me.Panel4.Controls.Add(Me.MaskedTextBox14)
        Me.Panel4.Controls.Add(Me.MaskedTextBox15)
        Me.Panel4.Controls.Add(Me.MaskedTextBox16)
        Me.Panel4.Controls.Add(Me.MaskedTextBox9)
        Me.Panel4.Controls.Add(Me.MaskedTextBox10)
        Me.Panel4.Controls.Add(Me.MaskedTextBox11)
        Me.Panel4.Controls.Add(Me.MaskedTextBox12)
        Me.Panel4.Controls.Add(Me.MaskedTextBox7)
        Me.Panel4.Controls.Add(Me.MaskedTextBox8)
        Me.Panel4.Controls.Add(Me.MaskedTextBox5)
        Me.Panel4.Controls.Add(Me.MaskedTextBox6)
        Me.Panel4.Controls.Add(Me.MaskedTextBox3)
        Me.Panel4.Controls.Add(Me.MaskedTextBox4)
        Me.Panel4.Controls.Add(Me.MaskedTextBox2)
        Me.Panel4.Controls.Add(Me.MaskedTextBox1)
        Me.Panel4.Controls.Add(Me.GroupBox4)
        Me.Panel4.Controls.Add(Me.PictureBox7)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        Me.Myang.BackColor = System.Drawing.Color.White
        Me.Myang.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.Myang, "Myang")
        Me.Myang.ForeColor = System.Drawing.Color.Black
        Me.Myang.Name = "Myang"
        Me.Myang.ReadOnly = True
        Me.Myin.BackColor = System.Drawing.Color.White
        Me.Myin.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.Myin, "Myin")
        Me.Myin.Name = "Myin"
        Me.Myin.ReadOnly = True
        Me.yinmais.BackColor = System.Drawing.Color.White
        Me.yinmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.yinmais, "yinmais")
        Me.yinmais.ForeColor = System.Drawing.Color.Black
        Me.yinmais.Name = "yinmais"
        Me.yinmais.ReadOnly = True
        Me.yangmais.BackColor = System.Drawing.Color.White
        Me.yangmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.yangmais, "yangmais")
        Me.yangmais.ForeColor = System.Drawing.Color.Black
        Me.yangmais.Name = "yangmais"
        Me.yangmais.ReadOnly = True
        Me.GroupBox9.Controls.Add(Me.Label175)
        Me.GroupBox9.Controls.Add(Me.Label176)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        resources.ApplyResources(Me.Label175, "Label175")
        Me.Label175.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label175.Name = "Label175"
        resources.ApplyResources(Me.Label176, "Label176")
        Me.Label176.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label176.Name = "Label176"
        Me.MaskedTextBox21.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox21, "MaskedTextBox21")
        Me.MaskedTextBox21.Name = "MaskedTextBox21"
        Me.MaskedTextBox21.ReadOnly = True
        Me.MaskedTextBox22.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox22, "MaskedTextBox22")
        Me.MaskedTextBox22.Name = "MaskedTextBox22"
        Me.MaskedTextBox22.ReadOnly = True
        Me.MaskedTextBox23.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox23, "MaskedTextBox23")
        Me.MaskedTextBox23.Name = "MaskedTextBox23"
        Me.MaskedTextBox23.ReadOnly = True
        Me.MaskedTextBox24.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox24, "MaskedTextBox24")
        Me.MaskedTextBox24.Name = "MaskedTextBox24"
        Me.MaskedTextBox24.ReadOnly = True
        Me.MaskedTextBox17.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox17, "MaskedTextBox17")
        Me.MaskedTextBox17.Name = "MaskedTextBox17"
        Me.MaskedTextBox17.ReadOnly = True
        Me.MaskedTextBox18.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox18, "MaskedTextBox18")
        Me.MaskedTextBox18.Name = "MaskedTextBox18"
        Me.MaskedTextBox18.ReadOnly = True
        Me.MaskedTextBox19.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox19, "MaskedTextBox19")
        Me.MaskedTextBox19.Name = "MaskedTextBox19"
        Me.MaskedTextBox19.ReadOnly = True
        Me.MaskedTextBox20.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox20, "MaskedTextBox20")
        Me.MaskedTextBox20.Name = "MaskedTextBox20"
        Me.MaskedTextBox20.ReadOnly = True
        Me.MaskedTextBox13.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox13, "MaskedTextBox13")
        Me.MaskedTextBox13.Name = "MaskedTextBox13"
        Me.MaskedTextBox13.ReadOnly = True
        Me.MaskedTextBox14.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox14, "MaskedTextBox14")
        Me.MaskedTextBox14.Name = "MaskedTextBox14"
        Me.MaskedTextBox14.ReadOnly = True
        Me.MaskedTextBox15.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox15, "MaskedTextBox15")
        Me.MaskedTextBox15.Name = "MaskedTextBox15"
        Me.MaskedTextBox15.ReadOnly = True
        Me.MaskedTextBox16.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox16, "MaskedTextBox16")
        Me.MaskedTextBox16.Name = "MaskedTextBox16"
        Me.MaskedTextBox16.ReadOnly = True
        Me.MaskedTextBox9.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox9, "MaskedTextBox9")
        Me.MaskedTextBox9.Name = "MaskedTextBox9"
        Me.MaskedTextBox9.ReadOnly = True
        Me.MaskedTextBox10.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox10, "MaskedTextBox10")
        Me.MaskedTextBox10.Name = "MaskedTextBox10"
        Me.MaskedTextBox10.ReadOnly = True
        Me.MaskedTextBox11.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox11, "MaskedTextBox11")
        Me.MaskedTextBox11.Name = "MaskedTextBox11"
        Me.MaskedTextBox11.ReadOnly = True
        Me.MaskedTextBox12.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox12, "MaskedTextBox12")
        Me.MaskedTextBox12.Name = "MaskedTextBox12"
        Me.MaskedTextBox12.ReadOnly = True
        Me.MaskedTextBox7.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox7, "MaskedTextBox7")
        Me.MaskedTextBox7.ForeColor = System.Drawing.Color.Black
        Me.MaskedTextBox7.Name = "MaskedTextBox7"
        Me.MaskedTextBox7.ReadOnly = True
        Me.MaskedTextBox8.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox8, "MaskedTextBox8")
        Me.MaskedTextBox8.ForeColor = System.Drawing.Color.Black
        Me.MaskedTextBox8.Name = "MaskedTextBox8"
        Me.MaskedTextBox8.ReadOnly = True
        Me.MaskedTextBox5.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox5, "MaskedTextBox5")
        Me.MaskedTextBox5.Name = "MaskedTextBox5"
        Me.MaskedTextBox5.ReadOnly = True
        Me.MaskedTextBox6.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox6, "MaskedTextBox6")
        Me.MaskedTextBox6.Name = "MaskedTextBox6"
        Me.MaskedTextBox6.ReadOnly = True
        Me.MaskedTextBox3.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox3, "MaskedTextBox3")
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.ReadOnly = True
        Me.MaskedTextBox4.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox4, "MaskedTextBox4")
        Me.MaskedTextBox4.Name = "MaskedTextBox4"
        Me.MaskedTextBox4.ReadOnly = True
        Me.MaskedTextBox2.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox2, "MaskedTextBox2")
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.ReadOnly = True
        Me.MaskedTextBox1.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox1, "MaskedTextBox1")
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.ReadOnly = True
        Me.GroupBox4.Controls.Add(Me.DIAGYINYANG)
        Me.GroupBox4.Controls.Add(Me.DIAG2)
        Me.GroupBox4.Controls.Add(Me.DIAG)
        Me.GroupBox4.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        Me.DIAGYINYANG.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.DIAGYINYANG, "DIAGYINYANG")
        Me.DIAGYINYANG.Name = "DIAGYINYANG"
        Me.DIAG2.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.DIAG2, "DIAG2")
        Me.DIAG2.Name = "DIAG2"
        Me.DIAG.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.DIAG, "DIAG")
        Me.DIAG.Name = "DIAG"
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        Me.QTabPage12.ButtonOrder = 1
        Me.QTabPage12.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage12.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage12.Controls.Add(Me.Panel5)
        resources.ApplyResources(Me.QTabPage12, "QTabPage12")
        Me.QTabPage12.Name = "QTabPage12"
        Me.QTabPage12.PersistGuid = New System.Guid("e7d24899-cb3f-4909-8f19-0c13ea1532b9")
        Me.Panel5.Controls.Add(Me.GroupBox12)
        Me.Panel5.Controls.Add(Me.GroupBox10)
        Me.Panel5.Controls.Add(Me.oyang)
        Me.Panel5.Controls.Add(Me.oyin)
        Me.Panel5.Controls.Add(Me.otamais)
        Me.Panel5.Controls.Add(Me.otamenos)
        Me.Panel5.Controls.Add(Me.opcmais)
        Me.Panel5.Controls.Add(Me.opcmenos)
        Me.Panel5.Controls.Add(Me.obmais)
        Me.Panel5.Controls.Add(Me.obmenos)
        Me.Panel5.Controls.Add(Me.ormais)
        Me.Panel5.Controls.Add(Me.ormenos)
        Me.Panel5.Controls.Add(Me.ovbmais)
        Me.Panel5.Controls.Add(Me.ovbmenos)
        Me.Panel5.Controls.Add(Me.ofmais)
        Me.Panel5.Controls.Add(Me.ofmenos)
        Me.Panel5.Controls.Add(Me.oigmais)
        Me.Panel5.Controls.Add(Me.oigmenos)
        Me.Panel5.Controls.Add(Me.opmais)
        Me.Panel5.Controls.Add(Me.opmenos)
        Me.Panel5.Controls.Add(Me.oemais)
        Me.Panel5.Controls.Add(Me.oemenos)
        Me.Panel5.Controls.Add(Me.obpmais)
        Me.Panel5.Controls.Add(Me.obpmenos)
        Me.Panel5.Controls.Add(Me.ocmais)
        Me.Panel5.Controls.Add(Me.ocmenos)
        Me.Panel5.Controls.Add(Me.oidmais)
        Me.Panel5.Controls.Add(Me.oidmenos)
        Me.Panel5.Controls.Add(Me.PictureBox9)
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Name = "Panel5"
        Me.GroupBox12.Controls.Add(Me.Label177)
        Me.GroupBox12.Controls.Add(Me.Label180)
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        resources.ApplyResources(Me.Label177, "Label177")
        Me.Label177.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label177.Name = "Label177"
        resources.ApplyResources(Me.Label180, "Label180")
        Me.Label180.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label180.Name = "Label180"
        Me.GroupBox10.Controls.Add(Me.objeyinyang)
        Me.GroupBox10.Controls.Add(Me.obje2)
        Me.GroupBox10.Controls.Add(Me.obje1)
        Me.GroupBox10.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        Me.objeyinyang.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.objeyinyang, "objeyinyang")
        Me.objeyinyang.Name = "objeyinyang"
        Me.obje2.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.obje2, "obje2")
        Me.obje2.Name = "obje2"
        Me.obje1.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.obje1, "obje1")
        Me.obje1.Name = "obje1"
        Me.oyang.BackColor = System.Drawing.Color.White
        Me.oyang.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.oyang, "oyang")
        Me.oyang.ForeColor = System.Drawing.Color.Black
        Me.oyang.Name = "oyang"
        Me.oyang.ReadOnly = True
        Me.oyin.BackColor = System.Drawing.Color.White
        Me.oyin.BorderStyle = System.Windows.Forms.BorderStyle.None
    End Sub

End Class

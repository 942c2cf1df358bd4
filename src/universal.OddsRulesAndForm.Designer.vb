Partial Class universal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(universal))
        Me.xyzodds2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzodds2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xyzodds2.Increment = 0.01R
        Me.xyzodds2.Location = New System.Drawing.Point(124, 37)
        Me.xyzodds2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.xyzodds2.MaxValue = 1000.0R
        Me.xyzodds2.MinValue = 1.03R
        Me.xyzodds2.Name = "xyzodds2"
        Me.xyzodds2.ShowUpDown = True
        Me.xyzodds2.Size = New System.Drawing.Size(68, 25)
        Me.xyzodds2.TabIndex = 53
        Me.xyzodds2.Value = 2.1R
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.White
        Me.Label110.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label110.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label110.Location = New System.Drawing.Point(1, 100)
        Me.Label110.Margin = New System.Windows.Forms.Padding(0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(75, 31)
        Me.Label110.TabIndex = 29
        Me.Label110.Text = "If Lose"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'xyzoddsdo1
        '
        Me.xyzoddsdo1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzoddsdo1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xyzoddsdo1.FormattingEnabled = True
        Me.xyzoddsdo1.Items.AddRange(New Object() {"Go Up One Place", "Go Up Two Places", "Go Up Three Places", "Go Down One Place ", "Go Down Two Places", "Go Down Three Places", "Do Nothing ", "Go Back to The Beginning"})
        Me.xyzoddsdo1.Location = New System.Drawing.Point(197, 5)
        Me.xyzoddsdo1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.xyzoddsdo1.Name = "xyzoddsdo1"
        Me.xyzoddsdo1.Size = New System.Drawing.Size(144, 24)
        Me.xyzoddsdo1.TabIndex = 44
        Me.xyzoddsdo1.Text = "Go Down One Place "
        '
        'xyzoddsdo2
        '
        Me.xyzoddsdo2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzoddsdo2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xyzoddsdo2.FormattingEnabled = True
        Me.xyzoddsdo2.Items.AddRange(New Object() {"Go Up One Place", "Go Up Two Places", "Go Up Three Places", "Go Down One Place ", "Go Down Two Places", "Go Down Three Places", "Do Nothing ", "Go Back to The Beginning"})
        Me.xyzoddsdo2.Location = New System.Drawing.Point(197, 38)
        Me.xyzoddsdo2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.xyzoddsdo2.Name = "xyzoddsdo2"
        Me.xyzoddsdo2.Size = New System.Drawing.Size(144, 24)
        Me.xyzoddsdo2.TabIndex = 47
        Me.xyzoddsdo2.Text = "Go Down One Place "
        '
        'xyzoddsdo3
        '
        Me.xyzoddsdo3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzoddsdo3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xyzoddsdo3.FormattingEnabled = True
        Me.xyzoddsdo3.Items.AddRange(New Object() {"Go Up One Place", "Go Up Two Places", "Go Up Three Places", "Go Down One Place ", "Go Down Two Places", "Go Down Three Places", "Do Nothing ", "Go Back to The Beginning"})
        Me.xyzoddsdo3.Location = New System.Drawing.Point(197, 71)
        Me.xyzoddsdo3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.xyzoddsdo3.Name = "xyzoddsdo3"
        Me.xyzoddsdo3.Size = New System.Drawing.Size(144, 24)
        Me.xyzoddsdo3.TabIndex = 47
        Me.xyzoddsdo3.Text = "Go Down One Place "
        '
        'xyzodds1
        '
        Me.xyzodds1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.xyzodds1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.xyzodds1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.xyzodds1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzodds1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xyzodds1.Increment = 0.01R
        Me.xyzodds1.Location = New System.Drawing.Point(124, 4)
        Me.xyzodds1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.xyzodds1.MaxValue = 999.99R
        Me.xyzodds1.MinValue = 1.02R
        Me.xyzodds1.Name = "xyzodds1"
        Me.xyzodds1.ShowUpDown = True
        Me.xyzodds1.Size = New System.Drawing.Size(68, 25)
        Me.xyzodds1.TabIndex = 51
        Me.xyzodds1.Value = 1.5R
        '
        'Panel53
        '
        Me.TableLayoutPanel18.SetColumnSpan(Me.Panel53, 3)
        Me.Panel53.Controls.Add(Me.xyzoddsdolose)
        Me.Panel53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel53.Location = New System.Drawing.Point(77, 100)
        Me.Panel53.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel53.Size = New System.Drawing.Size(267, 31)
        Me.Panel53.TabIndex = 54
        '
        'xyzoddsdolose
        '
        Me.xyzoddsdolose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzoddsdolose.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xyzoddsdolose.FormattingEnabled = True
        Me.xyzoddsdolose.Items.AddRange(New Object() {"Go Up One Place", "Go Up Two Places", "Go Up Three Places", "Go Down One Place ", "Go Down Two Places", "Go Down Three Places", "Do Nothing ", "Go Back to The Beginning"})
        Me.xyzoddsdolose.Location = New System.Drawing.Point(2, 2)
        Me.xyzoddsdolose.Name = "xyzoddsdolose"
        Me.xyzoddsdolose.Size = New System.Drawing.Size(263, 24)
        Me.xyzoddsdolose.TabIndex = 45
        Me.xyzoddsdolose.Text = "Go Up One Place "
        '
        'xyzlabel1
        '
        Me.xyzlabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TableLayoutPanel18.SetColumnSpan(Me.xyzlabel1, 2)
        Me.xyzlabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xyzlabel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xyzlabel1.ForeColor = System.Drawing.Color.Black
        Me.xyzlabel1.Location = New System.Drawing.Point(1, 34)
        Me.xyzlabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.xyzlabel1.Name = "xyzlabel1"
        Me.xyzlabel1.PaddingLeft = 10
        Me.xyzlabel1.Size = New System.Drawing.Size(121, 32)
        Me.xyzlabel1.TabIndex = 55
        Me.xyzlabel1.Text = "If Win && Odds >= 2.5 AND < "
        Me.xyzlabel1.TextAlignment = System.Drawing.StringAlignment.Center
        Me.xyzlabel1.WordWrap = True
        '
        'LabelX72
        '
        Me.LabelX72.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TableLayoutPanel18.SetColumnSpan(Me.LabelX72, 2)
        Me.LabelX72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX72.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX72.ForeColor = System.Drawing.Color.Black
        Me.LabelX72.Location = New System.Drawing.Point(1, 1)
        Me.LabelX72.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX72.Name = "LabelX72"
        Me.LabelX72.Size = New System.Drawing.Size(121, 32)
        Me.LabelX72.TabIndex = 57
        Me.LabelX72.Text = "If Win && Odds < "
        Me.LabelX72.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.White
        Me.Label58.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label58.Location = New System.Drawing.Point(364, 7)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(74, 32)
        Me.Label58.TabIndex = 27
        Me.Label58.Text = "If Win"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'iflose
        '
        Me.iflose.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.iflose.FormattingEnabled = True
        Me.iflose.Items.AddRange(New Object() {"Go Up One Place", "Go Up Two Places", "Go Up Three Places", "Go Down One Place ", "Go Down Two Places", "Go Down Three Places", "Do Nothing ", "Go Back to The Beginning"})
        Me.iflose.Location = New System.Drawing.Point(444, 42)
        Me.iflose.Name = "iflose"
        Me.iflose.Size = New System.Drawing.Size(151, 24)
        Me.iflose.TabIndex = 45
        Me.iflose.Text = "Go Up One Place "
        '
        'ifwin
        '
        Me.ifwin.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ifwin.FormattingEnabled = True
        Me.ifwin.Items.AddRange(New Object() {"Go Up One Place", "Go Up Two Places", "Go Up Three Places", "Go Down One Place ", "Go Down Two Places", "Go Down Three Places", "Do Nothing ", "Go Back to The Beginning"})
        Me.ifwin.Location = New System.Drawing.Point(444, 12)
        Me.ifwin.Name = "ifwin"
        Me.ifwin.Size = New System.Drawing.Size(151, 24)
        Me.ifwin.TabIndex = 44
        Me.ifwin.Text = "Go Down One Place "
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.White
        Me.Label60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(355, 42)
        Me.Label60.Margin = New System.Windows.Forms.Padding(1, 1, 1, 2)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(78, 29)
        Me.Label60.TabIndex = 29
        Me.Label60.Text = "If Lose"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MetroTileItem6
        '
        Me.MetroTileItem6.Name = "MetroTileItem6"
        Me.MetroTileItem6.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem6.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.Default
        Me.MetroTileItem6.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileItem7
        '
        Me.MetroTileItem7.Name = "MetroTileItem7"
        Me.MetroTileItem7.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem7.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.Default
        Me.MetroTileItem7.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'RibbonTabItem1
        '
        Me.RibbonTabItem1.Checked = True
        Me.RibbonTabItem1.Name = "RibbonTabItem1"
        Me.RibbonTabItem1.Text = "RibbonTabItem1"
        '
        'RibbonTabItem2
        '
        Me.RibbonTabItem2.Name = "RibbonTabItem2"
        Me.RibbonTabItem2.Text = "RibbonTabItem2"
        '
        'RibbonTabItem4
        '
        Me.RibbonTabItem4.Name = "RibbonTabItem4"
        Me.RibbonTabItem4.Text = "RibbonTabItem4"
        '
        'RibbonTabItem5
        '
        Me.RibbonTabItem5.Name = "RibbonTabItem5"
        Me.RibbonTabItem5.Text = "RibbonTabItem5"
        '
        'CheckBoxItem1
        '
        Me.CheckBoxItem1.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxItem1.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.CheckBoxItem1.Name = "CheckBoxItem1"
        Me.CheckBoxItem1.Text = "White (Default)"
        '
        'CheckBoxItem2
        '
        Me.CheckBoxItem2.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxItem2.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.CheckBoxItem2.Name = "CheckBoxItem2"
        Me.CheckBoxItem2.Text = "Light Blue"
        '
        'CheckBoxItem3
        '
        Me.CheckBoxItem3.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxItem3.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.CheckBoxItem3.Name = "CheckBoxItem3"
        Me.CheckBoxItem3.Text = "Light Yellow"
        '
        'CheckBoxItem4
        '
        Me.CheckBoxItem4.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxItem4.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.CheckBoxItem4.Name = "CheckBoxItem4"
        Me.CheckBoxItem4.Text = "Light Red"
        '
        'CheckBoxItem5
        '
        Me.CheckBoxItem5.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxItem5.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.CheckBoxItem5.Name = "CheckBoxItem5"
        Me.CheckBoxItem5.Text = "Light Grey"
        '
        'universal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(990, 661)
        Me.Controls.Add(Me.TableLayoutPanel9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1006, 700)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1006, 700)
        Me.Name = "universal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "System View"
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel5.ResumeLayout(False)
        Me.PanelEx11.ResumeLayout(False)
        Me.PanelEx14.ResumeLayout(False)
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        CType(Me.betplacement, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        CType(Me.teststakeamount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel22.ResumeLayout(False)
        Me.PanelEx17.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.TableLayoutPanel23.ResumeLayout(False)
        CType(Me.maxstakelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maxstakeback, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControlPanel9.ResumeLayout(False)
        Me.PanelEx27.ResumeLayout(False)
        Me.PanelEx28.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.PanelEx15.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.PanelEx12.ResumeLayout(False)
        Me.PanelEx16.ResumeLayout(False)
        Me.PanelEx32.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.PanelEx31.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.PanelEx39.ResumeLayout(False)
        Me.SuperTabControlPanel4.ResumeLayout(False)
        Me.PanelEx33.ResumeLayout(False)
        Me.PanelEx34.ResumeLayout(False)
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.TableLayoutPanel25.ResumeLayout(False)
        Me.PanelEx38.ResumeLayout(False)
        Me.TableLayoutPanel21.ResumeLayout(False)
        CType(Me.grusshours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grussminutes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.resumepanel.ResumeLayout(False)
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel24.ResumeLayout(False)
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.PanelEx19.ResumeLayout(False)
        Me.PanelEx20.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.PanelEx37.ResumeLayout(False)
        Me.PanelEx36.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.PanelEx13.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.PanelEx35.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        CType(Me.resultscomvalue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel32.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.PanelEx40.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.SuperTabControlPanel7.ResumeLayout(False)
        Me.PanelEx22.ResumeLayout(False)
        Me.PanelEx25.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        CType(Me.IntegerInput1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel26.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        CType(Me.DoubleInput1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel28.ResumeLayout(False)
        Me.PanelEx26.ResumeLayout(False)
        Me.SuperTabControlPanel8.ResumeLayout(False)
        Me.PanelEx8.ResumeLayout(False)
        Me.PanelEx9.ResumeLayout(False)
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.SuperTabControlPanel3.ResumeLayout(False)
        Me.PanelEx23.ResumeLayout(False)
        Me.PanelEx24.ResumeLayout(False)
        Me.TableLayoutPanel22.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.SuperTabControlPanel6.ResumeLayout(False)
        Me.PanelEx18.ResumeLayout(False)
        Me.PanelEx21.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.systembetsgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx5.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.PanelEx3.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.PanelEx29.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.PanelEx10.ResumeLayout(False)
        Me.PanelEx30.ResumeLayout(False)
        Me.TabControlPanel2.ResumeLayout(False)
        Me.Panel49.ResumeLayout(False)
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel18.ResumeLayout(False)
        CType(Me.xyzodds2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xyzodds1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel53.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

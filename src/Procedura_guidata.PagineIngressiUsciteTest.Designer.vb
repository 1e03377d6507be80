Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Name = "Label61"
        Me.PictureBox15.Image = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox15, "PictureBox15")
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.TabStop = False
        Me.PictureBox16.Image = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox16, "PictureBox16")
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.TabStop = False
        Me.PictureBox17.Image = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox17, "PictureBox17")
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.TabStop = False
        Me.PictureBox18.Image = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox18, "PictureBox18")
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.TabStop = False
        Me.PictureBox19.Image = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox19, "PictureBox19")
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.TabStop = False
        Me.PictureBox20.Image = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox20, "PictureBox20")
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.TabStop = False
        Me.PictureBox21.Image = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox21, "PictureBox21")
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.TabStop = False
        Me.PictureBox22.Image = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox22, "PictureBox22")
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.TabStop = False
        Me.PictureBox23.Image = My.Resources.Resources.deviatore_su
        resources.ApplyResources(Me.PictureBox23, "PictureBox23")
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.TabStop = False
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Name = "Label62"
        Me.pBar1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBar1, "pBar1")
        Me.pBar1.Name = "pBar1"
        Me.pBar1.Value = 35
        Me.Btn_InviaCfg.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.Btn_InviaCfg, "Btn_InviaCfg")
        Me.Btn_InviaCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_InviaCfg.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.Btn_InviaCfg.Name = "Btn_InviaCfg"
        Me.Btn_InviaCfg.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Name = "Label46"
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Name = "Label94"
        Me.ButtonTornaMenuCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonTornaMenuCfg.BackgroundImage = My.Resources.Resources.torna_menu
        resources.ApplyResources(Me.ButtonTornaMenuCfg, "ButtonTornaMenuCfg")
        Me.ButtonTornaMenuCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTornaMenuCfg.Name = "ButtonTornaMenuCfg"
        Me.ButtonTornaMenuCfg.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Name = "Label44"
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Name = "Label42"
        Me.btnSaveCfgFile.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnSaveCfgFile, "btnSaveCfgFile")
        Me.btnSaveCfgFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveCfgFile.Image = My.Resources.Resources.salva_su_file_trasp
        Me.btnSaveCfgFile.Name = "btnSaveCfgFile"
        Me.btnSaveCfgFile.UseVisualStyleBackColor = False
        Me.TabPage27.BackColor = System.Drawing.Color.Transparent
        Me.TabPage27.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage27.Controls.Add(Me.Label125)
        Me.TabPage27.Controls.Add(Me.Label36)
        Me.TabPage27.Controls.Add(Me.Label6)
        Me.TabPage27.Controls.Add(Me.btnModCfg)
        Me.TabPage27.Controls.Add(Me.btnNuovaCfg)
        Me.TabPage27.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage27, "TabPage27")
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.ForeColor = System.Drawing.Color.White
        Me.Label125.Name = "Label125"
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Name = "Label36"
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Name = "Label6"
        Me.btnModCfg.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnModCfg, "btnModCfg")
        Me.btnModCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnModCfg.Image = My.Resources.Resources.apri_conf_trasp_z
        Me.btnModCfg.Name = "btnModCfg"
        Me.btnModCfg.UseVisualStyleBackColor = False
        Me.btnNuovaCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnNuovaCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNuovaCfg.Image = My.Resources.Resources.new_conf_trasp
        resources.ApplyResources(Me.btnNuovaCfg, "btnNuovaCfg")
        Me.btnNuovaCfg.Name = "btnNuovaCfg"
        Me.btnNuovaCfg.UseVisualStyleBackColor = False
        Me.TabPage28.BackColor = System.Drawing.Color.Transparent
        Me.TabPage28.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage28.Controls.Add(Me.Label100)
        Me.TabPage28.Controls.Add(Me.Label35)
        Me.TabPage28.Controls.Add(Me.Label34)
        Me.TabPage28.Controls.Add(Me.pBar2)
        Me.TabPage28.Controls.Add(Me.btnLoadStrum)
        Me.TabPage28.Controls.Add(Me.btnLoadFile)
        Me.TabPage28.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage28, "TabPage28")
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Name = "Label100"
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Name = "Label35"
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Name = "Label34"
        Me.pBar2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBar2, "pBar2")
        Me.pBar2.Name = "pBar2"
        Me.pBar2.Value = 35
        Me.btnLoadStrum.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnLoadStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadStrum.Image = My.Resources.Resources.apri_da_z_trasp
        resources.ApplyResources(Me.btnLoadStrum, "btnLoadStrum")
        Me.btnLoadStrum.Name = "btnLoadStrum"
        Me.btnLoadStrum.UseVisualStyleBackColor = False
        Me.btnLoadFile.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnLoadFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadFile.Image = My.Resources.Resources.apri_da_file_trasp
        resources.ApplyResources(Me.btnLoadFile, "btnLoadFile")
        Me.btnLoadFile.Name = "btnLoadFile"
        Me.btnLoadFile.UseVisualStyleBackColor = False
        Me.TabPage29.BackColor = System.Drawing.Color.Transparent
        Me.TabPage29.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage29.Controls.Add(Me.Label64)
        Me.TabPage29.Controls.Add(Me.Label54)
        Me.TabPage29.Controls.Add(Me.PictureBox14)
        Me.TabPage29.Controls.Add(Me.PictureBox13)
        Me.TabPage29.Controls.Add(Me.PictureBox12)
        Me.TabPage29.Controls.Add(Me.PictureBox11)
        Me.TabPage29.Controls.Add(Me.PictureBox10)
        Me.TabPage29.Controls.Add(Me.PictureBox9)
        Me.TabPage29.Controls.Add(Me.PictureBox4)
        Me.TabPage29.Controls.Add(Me.PictureBox2)
        Me.TabPage29.Controls.Add(Me.PictureBox1)
        Me.TabPage29.Controls.Add(Me.Label37)
        Me.TabPage29.Controls.Add(Me.Label101)
        Me.TabPage29.Controls.Add(Me.Label5)
        Me.TabPage29.Controls.Add(Me.pBar3)
        Me.TabPage29.Controls.Add(Me.btnSendStrum)
        Me.TabPage29.Controls.Add(Me.btnChangeCfg)
        Me.TabPage29.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage29, "TabPage29")
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Name = "Label64"
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Name = "Label54"
        Me.PictureBox14.Image = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox14, "PictureBox14")
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.TabStop = False
        Me.PictureBox13.Image = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox13, "PictureBox13")
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.TabStop = False
        Me.PictureBox12.Image = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox12, "PictureBox12")
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.TabStop = False
        Me.PictureBox11.Image = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox11, "PictureBox11")
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.TabStop = False
        Me.PictureBox10.Image = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox10, "PictureBox10")
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.TabStop = False
        Me.PictureBox9.Image = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox9, "PictureBox9")
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.TabStop = False
        Me.PictureBox4.Image = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        Me.PictureBox2.Image = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        Me.PictureBox1.Image = My.Resources.Resources.deviatore_su
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Name = "Label37"
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Name = "Label101"
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Name = "Label5"
        Me.pBar3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBar3, "pBar3")
        Me.pBar3.Name = "pBar3"
        Me.pBar3.Value = 35
        Me.btnSendStrum.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnSendStrum, "btnSendStrum")
        Me.btnSendStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendStrum.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.btnSendStrum.Name = "btnSendStrum"
        Me.btnSendStrum.UseVisualStyleBackColor = False
        Me.btnChangeCfg.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnChangeCfg, "btnChangeCfg")
        Me.btnChangeCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChangeCfg.Image = My.Resources.Resources.modifica_trasp
        Me.btnChangeCfg.Name = "btnChangeCfg"
        Me.btnChangeCfg.UseVisualStyleBackColor = False
        Me.TabPage33.BackColor = System.Drawing.Color.Transparent
        Me.TabPage33.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage33.Controls.Add(Me.btnTestOut2)
        Me.TabPage33.Controls.Add(Me.btnTestOut1)
        Me.TabPage33.Controls.Add(Me.txtFlagOutFail)
        Me.TabPage33.Controls.Add(Me.lblTestOut1)
        Me.TabPage33.Controls.Add(Me.txtFlagAin2UnderScale)
        Me.TabPage33.Controls.Add(Me.Label160)
        Me.TabPage33.Controls.Add(Me.txtFlagAin2OverScale)
        Me.TabPage33.Controls.Add(Me.Label161)
        Me.TabPage33.Controls.Add(Me.txtFlagAin1UnderScale)
        Me.TabPage33.Controls.Add(Me.Label159)
        Me.TabPage33.Controls.Add(Me.txtFlagAin1OverScale)
        Me.TabPage33.Controls.Add(Me.Label158)
        Me.TabPage33.Controls.Add(Me.lblTestOut3)
        Me.TabPage33.Controls.Add(Me.lblTestOut2)
        Me.TabPage33.Controls.Add(Me.btnTestCnt4)
        Me.TabPage33.Controls.Add(Me.numTestCnt4)
        Me.TabPage33.Controls.Add(Me.btnTestTot4)
        Me.TabPage33.Controls.Add(Me.lblTestIn7)
        Me.TabPage33.Controls.Add(Me.numTestTot4)
        Me.TabPage33.Controls.Add(Me.txtTestDin4)
        Me.TabPage33.Controls.Add(Me.txtTestCnt4)
        Me.TabPage33.Controls.Add(Me.txtTestTot4)
        Me.TabPage33.Controls.Add(Me.btnTestCnt3)
        Me.TabPage33.Controls.Add(Me.numTestCnt3)
        Me.TabPage33.Controls.Add(Me.btnTestTot3)
        Me.TabPage33.Controls.Add(Me.lblTestIn6)
        Me.TabPage33.Controls.Add(Me.numTestTot3)
        Me.TabPage33.Controls.Add(Me.txtTestDin3)
        Me.TabPage33.Controls.Add(Me.txtTestCnt3)
        Me.TabPage33.Controls.Add(Me.txtTestTot3)
        Me.TabPage33.Controls.Add(Me.btnTestCnt2)
        Me.TabPage33.Controls.Add(Me.numTestCnt2)
        Me.TabPage33.Controls.Add(Me.btnTestTot2)
        Me.TabPage33.Controls.Add(Me.lblTestIn5)
        Me.TabPage33.Controls.Add(Me.numTestTot2)
        Me.TabPage33.Controls.Add(Me.txtTestDin2)
        Me.TabPage33.Controls.Add(Me.txtTestCnt2)
        Me.TabPage33.Controls.Add(Me.txtTestTot2)
        Me.TabPage33.Controls.Add(Me.btnTestCnt1)
        Me.TabPage33.Controls.Add(Me.numTestCnt1)
        Me.TabPage33.Controls.Add(Me.btnTestTot1)
        Me.TabPage33.Controls.Add(Me.lblTestIn4)
        Me.TabPage33.Controls.Add(Me.numTestTot1)
        Me.TabPage33.Controls.Add(Me.lblTestIn1)
        Me.TabPage33.Controls.Add(Me.lblTestIn3)
        Me.TabPage33.Controls.Add(Me.txtTestOut1)
        Me.TabPage33.Controls.Add(Me.txtTestOut2)
        Me.TabPage33.Controls.Add(Me.txtTestDin1)
        Me.TabPage33.Controls.Add(Me.txtTestCnt1)
        Me.TabPage33.Controls.Add(Me.txtTestTot1)
        Me.TabPage33.Controls.Add(Me.txtTestAnaEng2)
        Me.TabPage33.Controls.Add(Me.txtTestAnaEng1)
        Me.TabPage33.Controls.Add(Me.txtTestAna2)
        Me.TabPage33.Controls.Add(Me.txtTestAna1)
        Me.TabPage33.Controls.Add(Me.lblTestIn2)
        Me.TabPage33.Controls.Add(Me.Label144)
        Me.TabPage33.Controls.Add(Me.Label146)
        Me.TabPage33.Controls.Add(Me.Label126)
        Me.TabPage33.Controls.Add(Me.lblTestAin2)
        Me.TabPage33.Controls.Add(Me.Label119)
        Me.TabPage33.Controls.Add(Me.lblTestAin1)
        Me.TabPage33.Controls.Add(Me.lblTestEthMac)
        Me.TabPage33.Controls.Add(Me.lblTestEthGat)
        Me.TabPage33.Controls.Add(Me.lblTestEthMask)
        Me.TabPage33.Controls.Add(Me.lblTestEthIP)
        Me.TabPage33.Controls.Add(Me.txtTestMAC)
        Me.TabPage33.Controls.Add(Me.txtTestGat)
        Me.TabPage33.Controls.Add(Me.txtTestMask)
        Me.TabPage33.Controls.Add(Me.lblTestEth1)
        Me.TabPage33.Controls.Add(Me.txtTestIP)
        Me.TabPage33.Controls.Add(Me.Label113)
        Me.TabPage33.Controls.Add(Me.pBarTest)
        Me.TabPage33.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage33, "TabPage33")
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.UseVisualStyleBackColor = True
        Me.btnTestOut2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnTestOut2, "btnTestOut2")
        Me.btnTestOut2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestOut2.Name = "btnTestOut2"
        Me.btnTestOut2.UseVisualStyleBackColor = False
        Me.btnTestOut1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnTestOut1, "btnTestOut1")
        Me.btnTestOut1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestOut1.Name = "btnTestOut1"
        Me.btnTestOut1.UseVisualStyleBackColor = False
        Me.txtFlagOutFail.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.txtFlagOutFail, "txtFlagOutFail")
        Me.txtFlagOutFail.Name = "txtFlagOutFail"
        Me.txtFlagOutFail.ReadOnly = True
        resources.ApplyResources(Me.lblTestOut1, "lblTestOut1")
        Me.lblTestOut1.ForeColor = System.Drawing.Color.White
        Me.lblTestOut1.Name = "lblTestOut1"
        Me.txtFlagAin2UnderScale.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.txtFlagAin2UnderScale, "txtFlagAin2UnderScale")
        Me.txtFlagAin2UnderScale.Name = "txtFlagAin2UnderScale"
        Me.txtFlagAin2UnderScale.ReadOnly = True
        resources.ApplyResources(Me.Label160, "Label160")
        Me.Label160.ForeColor = System.Drawing.Color.White
        Me.Label160.Name = "Label160"
        Me.txtFlagAin2OverScale.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.txtFlagAin2OverScale, "txtFlagAin2OverScale")
        Me.txtFlagAin2OverScale.Name = "txtFlagAin2OverScale"
        Me.txtFlagAin2OverScale.ReadOnly = True
        resources.ApplyResources(Me.Label161, "Label161")
        Me.Label161.ForeColor = System.Drawing.Color.White
        Me.Label161.Name = "Label161"
        Me.txtFlagAin1UnderScale.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.txtFlagAin1UnderScale, "txtFlagAin1UnderScale")
        Me.txtFlagAin1UnderScale.Name = "txtFlagAin1UnderScale"
        Me.txtFlagAin1UnderScale.ReadOnly = True
        resources.ApplyResources(Me.Label159, "Label159")
        Me.Label159.ForeColor = System.Drawing.Color.White
        Me.Label159.Name = "Label159"
        Me.txtFlagAin1OverScale.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.txtFlagAin1OverScale, "txtFlagAin1OverScale")
        Me.txtFlagAin1OverScale.Name = "txtFlagAin1OverScale"
        Me.txtFlagAin1OverScale.ReadOnly = True
        resources.ApplyResources(Me.Label158, "Label158")
        Me.Label158.ForeColor = System.Drawing.Color.White
        Me.Label158.Name = "Label158"
        resources.ApplyResources(Me.lblTestOut3, "lblTestOut3")
        Me.lblTestOut3.ForeColor = System.Drawing.Color.White
        Me.lblTestOut3.Name = "lblTestOut3"
        resources.ApplyResources(Me.lblTestOut2, "lblTestOut2")
        Me.lblTestOut2.ForeColor = System.Drawing.Color.White
        Me.lblTestOut2.Name = "lblTestOut2"
        Me.btnTestCnt4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnTestCnt4, "btnTestCnt4")
        Me.btnTestCnt4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestCnt4.Name = "btnTestCnt4"
        Me.btnTestCnt4.UseVisualStyleBackColor = False
        Me.numTestCnt4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTestCnt4, "numTestCnt4")
        Me.numTestCnt4.ForeColor = System.Drawing.Color.Black
        Me.numTestCnt4.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.numTestCnt4.Name = "numTestCnt4"
        Me.btnTestTot4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnTestTot4, "btnTestTot4")
        Me.btnTestTot4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestTot4.Name = "btnTestTot4"
        Me.btnTestTot4.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.lblTestIn7, "lblTestIn7")
        Me.lblTestIn7.ForeColor = System.Drawing.Color.White
        Me.lblTestIn7.Name = "lblTestIn7"
        Me.numTestTot4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTestTot4, "numTestTot4")
        Me.numTestTot4.ForeColor = System.Drawing.Color.Black
        Me.numTestTot4.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.numTestTot4.Name = "numTestTot4"
        Me.txtTestDin4.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.txtTestDin4, "txtTestDin4")
        Me.txtTestDin4.Name = "txtTestDin4"
        Me.txtTestDin4.ReadOnly = True
        resources.ApplyResources(Me.txtTestCnt4, "txtTestCnt4")
        Me.txtTestCnt4.Name = "txtTestCnt4"
        Me.txtTestCnt4.ReadOnly = True
        resources.ApplyResources(Me.txtTestTot4, "txtTestTot4")
        Me.txtTestTot4.Name = "txtTestTot4"
        Me.txtTestTot4.ReadOnly = True
        Me.btnTestCnt3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnTestCnt3, "btnTestCnt3")
        Me.btnTestCnt3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestCnt3.Name = "btnTestCnt3"
        Me.btnTestCnt3.UseVisualStyleBackColor = False
        Me.numTestCnt3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTestCnt3, "numTestCnt3")
        Me.numTestCnt3.ForeColor = System.Drawing.Color.Black
        Me.numTestCnt3.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.numTestCnt3.Name = "numTestCnt3"
        Me.btnTestTot3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnTestTot3, "btnTestTot3")
        Me.btnTestTot3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestTot3.Name = "btnTestTot3"
        Me.btnTestTot3.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.lblTestIn6, "lblTestIn6")
        Me.lblTestIn6.ForeColor = System.Drawing.Color.White
        Me.lblTestIn6.Name = "lblTestIn6"
        Me.numTestTot3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTestTot3, "numTestTot3")
        Me.numTestTot3.ForeColor = System.Drawing.Color.Black
        Me.numTestTot3.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.numTestTot3.Name = "numTestTot3"
        Me.txtTestDin3.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.txtTestDin3, "txtTestDin3")
        Me.txtTestDin3.Name = "txtTestDin3"
        Me.txtTestDin3.ReadOnly = True
        resources.ApplyResources(Me.txtTestCnt3, "txtTestCnt3")
        Me.txtTestCnt3.Name = "txtTestCnt3"
        Me.txtTestCnt3.ReadOnly = True
        resources.ApplyResources(Me.txtTestTot3, "txtTestTot3")
        Me.txtTestTot3.Name = "txtTestTot3"
        Me.txtTestTot3.ReadOnly = True
        Me.btnTestCnt2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnTestCnt2, "btnTestCnt2")
        Me.btnTestCnt2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestCnt2.Name = "btnTestCnt2"
        Me.btnTestCnt2.UseVisualStyleBackColor = False
        Me.numTestCnt2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTestCnt2, "numTestCnt2")
        Me.numTestCnt2.ForeColor = System.Drawing.Color.Black
        Me.numTestCnt2.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.numTestCnt2.Name = "numTestCnt2"
        Me.btnTestTot2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnTestTot2, "btnTestTot2")
        Me.btnTestTot2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestTot2.Name = "btnTestTot2"
        Me.btnTestTot2.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.lblTestIn5, "lblTestIn5")
        Me.lblTestIn5.ForeColor = System.Drawing.Color.White
        Me.lblTestIn5.Name = "lblTestIn5"
        Me.numTestTot2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTestTot2, "numTestTot2")
        Me.numTestTot2.ForeColor = System.Drawing.Color.Black
        Me.numTestTot2.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.numTestTot2.Name = "numTestTot2"
        Me.txtTestDin2.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.txtTestDin2, "txtTestDin2")
        Me.txtTestDin2.Name = "txtTestDin2"
        Me.txtTestDin2.ReadOnly = True
        resources.ApplyResources(Me.txtTestCnt2, "txtTestCnt2")
        Me.txtTestCnt2.Name = "txtTestCnt2"
        Me.txtTestCnt2.ReadOnly = True
        resources.ApplyResources(Me.txtTestTot2, "txtTestTot2")
        Me.txtTestTot2.Name = "txtTestTot2"
        Me.txtTestTot2.ReadOnly = True
        Me.btnTestCnt1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnTestCnt1, "btnTestCnt1")
        Me.btnTestCnt1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestCnt1.Name = "btnTestCnt1"
        Me.btnTestCnt1.UseVisualStyleBackColor = False
        Me.numTestCnt1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTestCnt1, "numTestCnt1")
        Me.numTestCnt1.ForeColor = System.Drawing.Color.Black
        Me.numTestCnt1.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.numTestCnt1.Name = "numTestCnt1"
        Me.btnTestTot1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnTestTot1, "btnTestTot1")
        Me.btnTestTot1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestTot1.Name = "btnTestTot1"
        Me.btnTestTot1.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.lblTestIn4, "lblTestIn4")
        Me.lblTestIn4.ForeColor = System.Drawing.Color.White
        Me.lblTestIn4.Name = "lblTestIn4"
        Me.numTestTot1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numTestTot1, "numTestTot1")
        Me.numTestTot1.ForeColor = System.Drawing.Color.Black
        Me.numTestTot1.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.numTestTot1.Name = "numTestTot1"
        resources.ApplyResources(Me.lblTestIn1, "lblTestIn1")
        Me.lblTestIn1.ForeColor = System.Drawing.Color.White
        Me.lblTestIn1.Name = "lblTestIn1"
        resources.ApplyResources(Me.lblTestIn3, "lblTestIn3")
        Me.lblTestIn3.ForeColor = System.Drawing.Color.White
        Me.lblTestIn3.Name = "lblTestIn3"
        Me.txtTestOut1.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.txtTestOut1, "txtTestOut1")
        Me.txtTestOut1.Name = "txtTestOut1"
        Me.txtTestOut1.ReadOnly = True
        Me.txtTestOut2.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.txtTestOut2, "txtTestOut2")
        Me.txtTestOut2.Name = "txtTestOut2"
        Me.txtTestOut2.ReadOnly = True
        Me.txtTestDin1.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.txtTestDin1, "txtTestDin1")
        Me.txtTestDin1.Name = "txtTestDin1"
        Me.txtTestDin1.ReadOnly = True
        resources.ApplyResources(Me.txtTestCnt1, "txtTestCnt1")
        Me.txtTestCnt1.Name = "txtTestCnt1"
        Me.txtTestCnt1.ReadOnly = True
        resources.ApplyResources(Me.txtTestTot1, "txtTestTot1")
        Me.txtTestTot1.Name = "txtTestTot1"
        Me.txtTestTot1.ReadOnly = True
        resources.ApplyResources(Me.txtTestAnaEng2, "txtTestAnaEng2")
        Me.txtTestAnaEng2.Name = "txtTestAnaEng2"
        Me.txtTestAnaEng2.ReadOnly = True
        resources.ApplyResources(Me.txtTestAnaEng1, "txtTestAnaEng1")
        Me.txtTestAnaEng1.Name = "txtTestAnaEng1"
        Me.txtTestAnaEng1.ReadOnly = True
        resources.ApplyResources(Me.txtTestAna2, "txtTestAna2")
        Me.txtTestAna2.Name = "txtTestAna2"
        Me.txtTestAna2.ReadOnly = True
        resources.ApplyResources(Me.txtTestAna1, "txtTestAna1")
        Me.txtTestAna1.Name = "txtTestAna1"
        Me.txtTestAna1.ReadOnly = True
        resources.ApplyResources(Me.lblTestIn2, "lblTestIn2")
        Me.lblTestIn2.ForeColor = System.Drawing.Color.White
        Me.lblTestIn2.Name = "lblTestIn2"
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.ForeColor = System.Drawing.Color.White
        Me.Label144.Name = "Label144"
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.ForeColor = System.Drawing.Color.White
        Me.Label146.Name = "Label146"
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.Name = "Label126"
        resources.ApplyResources(Me.lblTestAin2, "lblTestAin2")
        Me.lblTestAin2.ForeColor = System.Drawing.Color.White
        Me.lblTestAin2.Name = "lblTestAin2"
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.Name = "Label119"
        resources.ApplyResources(Me.lblTestAin1, "lblTestAin1")
        Me.lblTestAin1.ForeColor = System.Drawing.Color.White
        Me.lblTestAin1.Name = "lblTestAin1"
        resources.ApplyResources(Me.lblTestEthMac, "lblTestEthMac")
        Me.lblTestEthMac.ForeColor = System.Drawing.Color.White
        Me.lblTestEthMac.Name = "lblTestEthMac"
        resources.ApplyResources(Me.lblTestEthGat, "lblTestEthGat")
        Me.lblTestEthGat.ForeColor = System.Drawing.Color.White
        Me.lblTestEthGat.Name = "lblTestEthGat"
        resources.ApplyResources(Me.lblTestEthMask, "lblTestEthMask")
        Me.lblTestEthMask.ForeColor = System.Drawing.Color.White
        Me.lblTestEthMask.Name = "lblTestEthMask"
        resources.ApplyResources(Me.lblTestEthIP, "lblTestEthIP")
        Me.lblTestEthIP.ForeColor = System.Drawing.Color.White
        Me.lblTestEthIP.Name = "lblTestEthIP"
        resources.ApplyResources(Me.txtTestMAC, "txtTestMAC")
        Me.txtTestMAC.Name = "txtTestMAC"
        Me.txtTestMAC.ReadOnly = True
        resources.ApplyResources(Me.txtTestGat, "txtTestGat")
        Me.txtTestGat.Name = "txtTestGat"
        Me.txtTestGat.ReadOnly = True
        resources.ApplyResources(Me.txtTestMask, "txtTestMask")
        Me.txtTestMask.Name = "txtTestMask"
        Me.txtTestMask.ReadOnly = True
        resources.ApplyResources(Me.lblTestEth1, "lblTestEth1")
        Me.lblTestEth1.ForeColor = System.Drawing.Color.White
        Me.lblTestEth1.Name = "lblTestEth1"
        resources.ApplyResources(Me.txtTestIP, "txtTestIP")
        Me.txtTestIP.Name = "txtTestIP"
        Me.txtTestIP.ReadOnly = True
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Name = "Label113"
        Me.pBarTest.ForeColor = System.Drawing.SystemColors.HotTrack
        resources.ApplyResources(Me.pBarTest, "pBarTest")
        Me.pBarTest.Name = "pBarTest"
        Me.pBarTest.Value = 50
        Me.TabPage6.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage6.Controls.Add(Me.stopUpdate)
        Me.TabPage6.Controls.Add(Me.barUpdate)
        Me.TabPage6.Controls.Add(Me.lblFwCode)
        Me.TabPage6.Controls.Add(Me.txtFwCode)
        Me.TabPage6.Controls.Add(Me.Label326)
        Me.TabPage6.Controls.Add(Me.Label325)
        Me.TabPage6.Controls.Add(Me.txtFWVersion)
        Me.TabPage6.Controls.Add(Me.Label324)
        Me.TabPage6.Controls.Add(Me.Label323)
        Me.TabPage6.Controls.Add(Me.btnSendUpdateFw)
        Me.TabPage6.Controls.Add(Me.btnSelectFWUpdate)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        Me.stopUpdate.BackColor = System.Drawing.Color.LightSkyBlue
        Me.stopUpdate.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.stopUpdate, "stopUpdate")
        Me.stopUpdate.Name = "stopUpdate"
        Me.stopUpdate.UseVisualStyleBackColor = False
        Me.barUpdate.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.barUpdate, "barUpdate")
        Me.barUpdate.Name = "barUpdate"
        resources.ApplyResources(Me.lblFwCode, "lblFwCode")
        Me.lblFwCode.ForeColor = System.Drawing.Color.White
        Me.lblFwCode.Name = "lblFwCode"
        resources.ApplyResources(Me.txtFwCode, "txtFwCode")
        Me.txtFwCode.Name = "txtFwCode"
        Me.txtFwCode.ReadOnly = True
        resources.ApplyResources(Me.Label326, "Label326")
        Me.Label326.ForeColor = System.Drawing.Color.White
        Me.Label326.Name = "Label326"
        resources.ApplyResources(Me.Label325, "Label325")
        Me.Label325.ForeColor = System.Drawing.Color.White
        Me.Label325.Name = "Label325"
        resources.ApplyResources(Me.txtFWVersion, "txtFWVersion")
        Me.txtFWVersion.Name = "txtFWVersion"
        Me.txtFWVersion.ReadOnly = True
        resources.ApplyResources(Me.Label324, "Label324")
        Me.Label324.ForeColor = System.Drawing.Color.White
        Me.Label324.Name = "Label324"
        resources.ApplyResources(Me.Label323, "Label323")
        Me.Label323.ForeColor = System.Drawing.Color.White
        Me.Label323.Name = "Label323"
        Me.btnSendUpdateFw.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnSendUpdateFw, "btnSendUpdateFw")
        Me.btnSendUpdateFw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendUpdateFw.Name = "btnSendUpdateFw"
        Me.btnSendUpdateFw.UseVisualStyleBackColor = False
        Me.btnSelectFWUpdate.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnSelectFWUpdate, "btnSelectFWUpdate")
        Me.btnSelectFWUpdate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSelectFWUpdate.Name = "btnSelectFWUpdate"
        Me.btnSelectFWUpdate.UseVisualStyleBackColor = False
        Me.DratefenTabPage1.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.DratefenTabPage1.Controls.Add(Me.gbAna2)
        Me.DratefenTabPage1.Controls.Add(Me.gbAna1)
        Me.DratefenTabPage1.Controls.Add(Me.numAnaTc)
        Me.DratefenTabPage1.Controls.Add(Me.Label88)
        Me.DratefenTabPage1.Controls.Add(Me.Label86)
        resources.ApplyResources(Me.DratefenTabPage1, "DratefenTabPage1")
        Me.DratefenTabPage1.Name = "DratefenTabPage1"
        Me.DratefenTabPage1.UseVisualStyleBackColor = True
        Me.gbAna2.Controls.Add(Me.cmbAna2Tipo)
        Me.gbAna2.Controls.Add(Me.numAna2Filter)
        Me.gbAna2.Controls.Add(Me.Label91)
        Me.gbAna2.Controls.Add(Me.numAna2scalaEngFine)
        Me.gbAna2.Controls.Add(Me.Label109)
        Me.gbAna2.Controls.Add(Me.Label111)
        Me.gbAna2.Controls.Add(Me.numAna2scalaFine)
        Me.gbAna2.Controls.Add(Me.numAna2scalaEngInizio)
        Me.gbAna2.Controls.Add(Me.Label115)
        Me.gbAna2.Controls.Add(Me.Label116)
        Me.gbAna2.Controls.Add(Me.numAna2scalaInizio)
        Me.gbAna2.Controls.Add(Me.lblAna2ScalaFine)
        Me.gbAna2.Controls.Add(Me.lblAna2ScalaInizio)
        Me.gbAna2.Controls.Add(Me.Label120)
        resources.ApplyResources(Me.gbAna2, "gbAna2")
        Me.gbAna2.ForeColor = System.Drawing.Color.White
        Me.gbAna2.Name = "gbAna2"
        Me.gbAna2.TabStop = False
        Me.cmbAna2Tipo.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbAna2Tipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbAna2Tipo, "cmbAna2Tipo")
        Me.cmbAna2Tipo.ForeColor = System.Drawing.Color.Black
        Me.cmbAna2Tipo.FormattingEnabled = True
        Me.cmbAna2Tipo.Items.AddRange(New Object() {resources.GetString("cmbAna2Tipo.Items"), resources.GetString("cmbAna2Tipo.Items1")})
        Me.cmbAna2Tipo.Name = "cmbAna2Tipo"
        Me.numAna2Filter.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numAna2Filter, "numAna2Filter")
        Me.numAna2Filter.ForeColor = System.Drawing.Color.Black
        Me.numAna2Filter.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAna2Filter.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAna2Filter.Name = "numAna2Filter"
        Me.numAna2Filter.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Name = "Label91"
        Me.numAna2scalaEngFine.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numAna2scalaEngFine, "numAna2scalaEngFine")
        Me.numAna2scalaEngFine.ForeColor = System.Drawing.Color.Black
        Me.numAna2scalaEngFine.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.numAna2scalaEngFine.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        Me.numAna2scalaEngFine.Name = "numAna2scalaEngFine"
        Me.numAna2scalaEngFine.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Name = "Label109"
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Name = "Label111"
        Me.numAna2scalaFine.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numAna2scalaFine, "numAna2scalaFine")
        Me.numAna2scalaFine.ForeColor = System.Drawing.Color.Black
        Me.numAna2scalaFine.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAna2scalaFine.Name = "numAna2scalaFine"
        Me.numAna2scalaFine.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAna2scalaEngInizio.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numAna2scalaEngInizio, "numAna2scalaEngInizio")
        Me.numAna2scalaEngInizio.ForeColor = System.Drawing.Color.Black
        Me.numAna2scalaEngInizio.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.numAna2scalaEngInizio.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        Me.numAna2scalaEngInizio.Name = "numAna2scalaEngInizio"
        Me.numAna2scalaEngInizio.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.Name = "Label115"
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Name = "Label116"
        Me.numAna2scalaInizio.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numAna2scalaInizio, "numAna2scalaInizio")
        Me.numAna2scalaInizio.ForeColor = System.Drawing.Color.Black
        Me.numAna2scalaInizio.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAna2scalaInizio.Name = "numAna2scalaInizio"
        Me.numAna2scalaInizio.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.lblAna2ScalaFine, "lblAna2ScalaFine")
        Me.lblAna2ScalaFine.ForeColor = System.Drawing.Color.White
        Me.lblAna2ScalaFine.Name = "lblAna2ScalaFine"
        resources.ApplyResources(Me.lblAna2ScalaInizio, "lblAna2ScalaInizio")
        Me.lblAna2ScalaInizio.ForeColor = System.Drawing.Color.White
        Me.lblAna2ScalaInizio.Name = "lblAna2ScalaInizio"
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.Name = "Label120"
        Me.gbAna1.Controls.Add(Me.cmbAna1Tipo)
        Me.gbAna1.Controls.Add(Me.numAna1Filter)
        Me.gbAna1.Controls.Add(Me.Label90)
        Me.gbAna1.Controls.Add(Me.numAna1scalaEngFine)
        Me.gbAna1.Controls.Add(Me.Label93)
        Me.gbAna1.Controls.Add(Me.Label110)
        Me.gbAna1.Controls.Add(Me.numAna1scalaFine)
        Me.gbAna1.Controls.Add(Me.numAna1scalaEngInizio)
        Me.gbAna1.Controls.Add(Me.Label112)
        Me.gbAna1.Controls.Add(Me.Label95)
        Me.gbAna1.Controls.Add(Me.numAna1scalaInizio)
        Me.gbAna1.Controls.Add(Me.lblAna1ScalaFine)
        Me.gbAna1.Controls.Add(Me.lblAna1ScalaInizio)
        Me.gbAna1.Controls.Add(Me.Label105)
        resources.ApplyResources(Me.gbAna1, "gbAna1")
        Me.gbAna1.ForeColor = System.Drawing.Color.White
        Me.gbAna1.Name = "gbAna1"
        Me.gbAna1.TabStop = False
        Me.cmbAna1Tipo.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbAna1Tipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbAna1Tipo, "cmbAna1Tipo")
        Me.cmbAna1Tipo.ForeColor = System.Drawing.Color.Black
        Me.cmbAna1Tipo.FormattingEnabled = True
        Me.cmbAna1Tipo.Items.AddRange(New Object() {resources.GetString("cmbAna1Tipo.Items"), resources.GetString("cmbAna1Tipo.Items1")})
        Me.cmbAna1Tipo.Name = "cmbAna1Tipo"
        Me.numAna1Filter.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numAna1Filter, "numAna1Filter")
        Me.numAna1Filter.ForeColor = System.Drawing.Color.Black
        Me.numAna1Filter.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAna1Filter.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAna1Filter.Name = "numAna1Filter"
        Me.numAna1Filter.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Name = "Label90"
        Me.numAna1scalaEngFine.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numAna1scalaEngFine, "numAna1scalaEngFine")
        Me.numAna1scalaEngFine.ForeColor = System.Drawing.Color.Black
        Me.numAna1scalaEngFine.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.numAna1scalaEngFine.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        Me.numAna1scalaEngFine.Name = "numAna1scalaEngFine"
        Me.numAna1scalaEngFine.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Name = "Label93"
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Name = "Label110"
        Me.numAna1scalaFine.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numAna1scalaFine, "numAna1scalaFine")
        Me.numAna1scalaFine.ForeColor = System.Drawing.Color.Black
        Me.numAna1scalaFine.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAna1scalaFine.Name = "numAna1scalaFine"
        Me.numAna1scalaFine.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAna1scalaEngInizio.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numAna1scalaEngInizio, "numAna1scalaEngInizio")
        Me.numAna1scalaEngInizio.ForeColor = System.Drawing.Color.Black
        Me.numAna1scalaEngInizio.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.numAna1scalaEngInizio.Minimum = New Decimal(New Integer() {32768, 0, 0, -2147483648})
        Me.numAna1scalaEngInizio.Name = "numAna1scalaEngInizio"
        Me.numAna1scalaEngInizio.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Name = "Label112"
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Name = "Label95"
        Me.numAna1scalaInizio.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numAna1scalaInizio, "numAna1scalaInizio")
        Me.numAna1scalaInizio.ForeColor = System.Drawing.Color.Black
        Me.numAna1scalaInizio.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numAna1scalaInizio.Name = "numAna1scalaInizio"
        Me.numAna1scalaInizio.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.lblAna1ScalaFine, "lblAna1ScalaFine")
        Me.lblAna1ScalaFine.ForeColor = System.Drawing.Color.White
        Me.lblAna1ScalaFine.Name = "lblAna1ScalaFine"
        resources.ApplyResources(Me.lblAna1ScalaInizio, "lblAna1ScalaInizio")
        Me.lblAna1ScalaInizio.ForeColor = System.Drawing.Color.White
        Me.lblAna1ScalaInizio.Name = "lblAna1ScalaInizio"
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.ForeColor = System.Drawing.Color.White
        Me.Label105.Name = "Label105"
        Me.numAnaTc.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numAnaTc, "numAnaTc")
        Me.numAnaTc.ForeColor = System.Drawing.Color.Black
        Me.numAnaTc.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.numAnaTc.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAnaTc.Name = "numAnaTc"
        Me.numAnaTc.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.ForeColor = System.Drawing.Color.White
        Me.Label88.Name = "Label88"
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Name = "Label86"
        Me.DratefenTabPage2.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.DratefenTabPage2.Controls.Add(Me.cmbDigTipo)
        Me.DratefenTabPage2.Controls.Add(Me.gbDig4)
        Me.DratefenTabPage2.Controls.Add(Me.gbDig3)
        Me.DratefenTabPage2.Controls.Add(Me.Label97)
        Me.DratefenTabPage2.Controls.Add(Me.gbDig2)
        Me.DratefenTabPage2.Controls.Add(Me.gbDig1)
        Me.DratefenTabPage2.Controls.Add(Me.Label139)
        resources.ApplyResources(Me.DratefenTabPage2, "DratefenTabPage2")
        Me.DratefenTabPage2.Name = "DratefenTabPage2"
        Me.DratefenTabPage2.UseVisualStyleBackColor = True
        Me.cmbDigTipo.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbDigTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbDigTipo, "cmbDigTipo")
        Me.cmbDigTipo.ForeColor = System.Drawing.Color.Black
        Me.cmbDigTipo.FormattingEnabled = True
        Me.cmbDigTipo.Items.AddRange(New Object() {resources.GetString("cmbDigTipo.Items"), resources.GetString("cmbDigTipo.Items1")})
        Me.cmbDigTipo.Name = "cmbDigTipo"
        Me.gbDig4.Controls.Add(Me.numDig4filter)
        Me.gbDig4.Controls.Add(Me.Label123)
        resources.ApplyResources(Me.gbDig4, "gbDig4")
        Me.gbDig4.ForeColor = System.Drawing.Color.White
        Me.gbDig4.Name = "gbDig4"
        Me.gbDig4.TabStop = False
        Me.numDig4filter.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numDig4filter, "numDig4filter")
        Me.numDig4filter.ForeColor = System.Drawing.Color.Black
        Me.numDig4filter.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numDig4filter.Name = "numDig4filter"
        Me.numDig4filter.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.ForeColor = System.Drawing.Color.White
        Me.Label123.Name = "Label123"
        Me.gbDig3.Controls.Add(Me.numDig3filter)
        Me.gbDig3.Controls.Add(Me.Label121)
        resources.ApplyResources(Me.gbDig3, "gbDig3")
        Me.gbDig3.ForeColor = System.Drawing.Color.White
        Me.gbDig3.Name = "gbDig3"
        Me.gbDig3.TabStop = False
        Me.numDig3filter.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numDig3filter, "numDig3filter")
        Me.numDig3filter.ForeColor = System.Drawing.Color.Black
        Me.numDig3filter.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numDig3filter.Name = "numDig3filter"
        Me.numDig3filter.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.ForeColor = System.Drawing.Color.White
        Me.Label121.Name = "Label121"
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.Name = "Label97"
        Me.gbDig2.Controls.Add(Me.numDig2filter)
        Me.gbDig2.Controls.Add(Me.Label118)
        resources.ApplyResources(Me.gbDig2, "gbDig2")
        Me.gbDig2.ForeColor = System.Drawing.Color.White
        Me.gbDig2.Name = "gbDig2"
        Me.gbDig2.TabStop = False
        Me.numDig2filter.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numDig2filter, "numDig2filter")
        Me.numDig2filter.ForeColor = System.Drawing.Color.Black
        Me.numDig2filter.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numDig2filter.Name = "numDig2filter"
        Me.numDig2filter.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label118.ForeColor = System.Drawing.Color.White
        Me.Label118.Name = "Label118"
        Me.gbDig1.Controls.Add(Me.numDig1filter)
        Me.gbDig1.Controls.Add(Me.Label96)
        resources.ApplyResources(Me.gbDig1, "gbDig1")
        Me.gbDig1.ForeColor = System.Drawing.Color.White
        Me.gbDig1.Name = "gbDig1"
        Me.gbDig1.TabStop = False
        Me.numDig1filter.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numDig1filter, "numDig1filter")
        Me.numDig1filter.ForeColor = System.Drawing.Color.Black
        Me.numDig1filter.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numDig1filter.Name = "numDig1filter"
        Me.numDig1filter.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Name = "Label96"
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.ForeColor = System.Drawing.Color.White
        Me.Label139.Name = "Label139"
        Me.DratefenTabPage3.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.DratefenTabPage3.Controls.Add(Me.cmbOut2Fail)
        Me.DratefenTabPage3.Controls.Add(Me.Label132)
        Me.DratefenTabPage3.Controls.Add(Me.cmbOut1Fail)
        Me.DratefenTabPage3.Controls.Add(Me.Label129)
        Me.DratefenTabPage3.Controls.Add(Me.cmbOutFail)
        Me.DratefenTabPage3.Controls.Add(Me.numOutFail)
        Me.DratefenTabPage3.Controls.Add(Me.Label127)
        Me.DratefenTabPage3.Controls.Add(Me.Label59)
        Me.DratefenTabPage3.Controls.Add(Me.Label128)
        resources.ApplyResources(Me.DratefenTabPage3, "DratefenTabPage3")
        Me.DratefenTabPage3.Name = "DratefenTabPage3"
        Me.DratefenTabPage3.UseVisualStyleBackColor = True
        Me.cmbOut2Fail.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbOut2Fail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbOut2Fail, "cmbOut2Fail")
        Me.cmbOut2Fail.ForeColor = System.Drawing.Color.Black
        Me.cmbOut2Fail.FormattingEnabled = True
        Me.cmbOut2Fail.Items.AddRange(New Object() {resources.GetString("cmbOut2Fail.Items"), resources.GetString("cmbOut2Fail.Items1")})
        Me.cmbOut2Fail.Name = "cmbOut2Fail"
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.ForeColor = System.Drawing.Color.White
        Me.Label132.Name = "Label132"
        Me.cmbOut1Fail.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbOut1Fail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbOut1Fail, "cmbOut1Fail")
        Me.cmbOut1Fail.ForeColor = System.Drawing.Color.Black
        Me.cmbOut1Fail.FormattingEnabled = True
        Me.cmbOut1Fail.Items.AddRange(New Object() {resources.GetString("cmbOut1Fail.Items"), resources.GetString("cmbOut1Fail.Items1")})
        Me.cmbOut1Fail.Name = "cmbOut1Fail"
        resources.ApplyResources(Me.Label129, "Label129")
        Me.Label129.ForeColor = System.Drawing.Color.White
        Me.Label129.Name = "Label129"
        Me.cmbOutFail.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbOutFail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbOutFail, "cmbOutFail")
        Me.cmbOutFail.ForeColor = System.Drawing.Color.Black
        Me.cmbOutFail.FormattingEnabled = True
        Me.cmbOutFail.Items.AddRange(New Object() {resources.GetString("cmbOutFail.Items"), resources.GetString("cmbOutFail.Items1")})
        Me.cmbOutFail.Name = "cmbOutFail"
        Me.numOutFail.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numOutFail, "numOutFail")
        Me.numOutFail.ForeColor = System.Drawing.Color.Black
        Me.numOutFail.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numOutFail.Name = "numOutFail"
        Me.numOutFail.Value = New Decimal(New Integer() {1, 0, 0, 0})
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.ForeColor = System.Drawing.Color.White
        Me.Label127.Name = "Label127"
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Name = "Label59"
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.ForeColor = System.Drawing.Color.White
        Me.Label128.Name = "Label128"
        Me.DratefenTabPage4.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.DratefenTabPage4.Controls.Add(Me.Label85)
        Me.DratefenTabPage4.Controls.Add(Me.btnSelZ4DI2AI2DO)
        Me.DratefenTabPage4.Controls.Add(Me.Label84)
        Me.DratefenTabPage4.Controls.Add(Me.btnSelZE2AI)
        Me.DratefenTabPage4.Controls.Add(Me.Label70)
        Me.DratefenTabPage4.Controls.Add(Me.btnSelZE4DI2AI2DO)
        Me.DratefenTabPage4.Controls.Add(Me.Label66)
        resources.ApplyResources(Me.DratefenTabPage4, "DratefenTabPage4")
        Me.DratefenTabPage4.Name = "DratefenTabPage4"
        Me.DratefenTabPage4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Name = "Label85"
        Me.btnSelZ4DI2AI2DO.BackColor = System.Drawing.Color.LightSkyBlue
    End Sub

End Class

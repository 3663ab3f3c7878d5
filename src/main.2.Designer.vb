Partial Class main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.tmiScheduleD.Text = "D"
        Me.tmiScheduleE.Image = CType(resources.GetObject("tmiScheduleE.Image"), System.Drawing.Image)
        Me.tmiScheduleE.Name = "tmiScheduleE"
        Me.tmiScheduleE.Size = New System.Drawing.Size(216, 28)
        Me.tmiScheduleE.Text = "E"
        Me.tmiScheduleF.Image = CType(resources.GetObject("tmiScheduleF.Image"), System.Drawing.Image)
        Me.tmiScheduleF.Name = "tmiScheduleF"
        Me.tmiScheduleF.Size = New System.Drawing.Size(216, 28)
        Me.tmiScheduleF.Text = "F"
        Me.tmiScheduleG.Image = CType(resources.GetObject("tmiScheduleG.Image"), System.Drawing.Image)
        Me.tmiScheduleG.Name = "tmiScheduleG"
        Me.tmiScheduleG.Size = New System.Drawing.Size(216, 28)
        Me.tmiScheduleG.Text = "G"
        Me.tmiScheduleH.Image = CType(resources.GetObject("tmiScheduleH.Image"), System.Drawing.Image)
        Me.tmiScheduleH.Name = "tmiScheduleH"
        Me.tmiScheduleH.Size = New System.Drawing.Size(216, 28)
        Me.tmiScheduleH.Text = "H"
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(213, 6)
        Me.EditSchedulesToolStripMenuItem.Name = "EditSchedulesToolStripMenuItem"
        Me.EditSchedulesToolStripMenuItem.Size = New System.Drawing.Size(216, 28)
        Me.EditSchedulesToolStripMenuItem.Text = "Edit Schedules..."
        Me.tmiLayouts.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiRandomLayout, Me.tmiLoadSaved, Me.tmiLoadOtherClass, Me.TmiResetLayout, Me.TmiUndo, Me.ToolStripSeparator8, Me.tmiSaveCurrent, Me.tmiRenameLayouts, Me.ToolStripSeparator7, Me.tmiAdjustments, Me.TmiTbFontSize, Me.TmiUnhideAll, Me.TmiUnhide, Me.TmiShowHidePoints, Me.TmiShowHideNames, Me.TmiShowHideExitTime, Me.TmiClearGoldStars, Me.TmiBackgrounds})
        Me.tmiLayouts.Name = "tmiLayouts"
        Me.tmiLayouts.Size = New System.Drawing.Size(82, 27)
        Me.tmiLayouts.Text = "Layouts"
        'tmiRandomLayout
        Me.tmiRandomLayout.Name = "tmiRandomLayout"
        Me.tmiRandomLayout.Size = New System.Drawing.Size(458, 28)
        Me.tmiRandomLayout.Text = "Random Seat Arrangement"
        'tmiLoadSaved
        Me.tmiLoadSaved.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiLoadA, Me.tmiLoadB, Me.tmiLoadC, Me.tmiLoadD, Me.tmiLoadE, Me.tmiLoadF, Me.tmiLoadG, Me.tmiLoadH})
        Me.tmiLoadSaved.Name = "tmiLoadSaved"
        Me.tmiLoadSaved.Size = New System.Drawing.Size(458, 28)
        Me.tmiLoadSaved.Text = "Load Saved Arrangement"
        'tmiLoadA
        Me.tmiLoadA.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiRenameA})
        Me.tmiLoadA.Image = CType(resources.GetObject("tmiLoadA.Image"), System.Drawing.Image)
        Me.tmiLoadA.Name = "tmiLoadA"
        Me.tmiLoadA.Size = New System.Drawing.Size(162, 28)
        Me.tmiLoadA.Text = "Layout A"
        'TmiRenameA
        Me.TmiRenameA.Name = "TmiRenameA"
        Me.TmiRenameA.Size = New System.Drawing.Size(156, 28)
        Me.TmiRenameA.Text = "Rename"
        'tmiLoadB
        Me.tmiLoadB.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiRenameB})
        Me.tmiLoadB.Image = CType(resources.GetObject("tmiLoadB.Image"), System.Drawing.Image)
        Me.tmiLoadB.Name = "tmiLoadB"
        Me.tmiLoadB.Size = New System.Drawing.Size(162, 28)
        Me.tmiLoadB.Text = "Layout B"
        'TmiRenameB
        Me.TmiRenameB.Name = "TmiRenameB"
        Me.TmiRenameB.Size = New System.Drawing.Size(156, 28)
        Me.TmiRenameB.Text = "Rename"
        'tmiLoadC
        Me.tmiLoadC.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiRenameC})
        Me.tmiLoadC.Image = CType(resources.GetObject("tmiLoadC.Image"), System.Drawing.Image)
        Me.tmiLoadC.Name = "tmiLoadC"
        Me.tmiLoadC.Size = New System.Drawing.Size(162, 28)
        Me.tmiLoadC.Text = "Layout C"
        'TmiRenameC
        Me.TmiRenameC.Name = "TmiRenameC"
        Me.TmiRenameC.Size = New System.Drawing.Size(156, 28)
        Me.TmiRenameC.Text = "Rename"
        'tmiLoadD
        Me.tmiLoadD.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiRenameD})
        Me.tmiLoadD.Image = CType(resources.GetObject("tmiLoadD.Image"), System.Drawing.Image)
        Me.tmiLoadD.Name = "tmiLoadD"
        Me.tmiLoadD.Size = New System.Drawing.Size(162, 28)
        Me.tmiLoadD.Text = "Layout D"
        'TmiRenameD
        Me.TmiRenameD.Name = "TmiRenameD"
        Me.TmiRenameD.Size = New System.Drawing.Size(156, 28)
        Me.TmiRenameD.Text = "Rename"
        'tmiLoadE
        Me.tmiLoadE.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiRenameE})
        Me.tmiLoadE.Image = CType(resources.GetObject("tmiLoadE.Image"), System.Drawing.Image)
        Me.tmiLoadE.Name = "tmiLoadE"
        Me.tmiLoadE.Size = New System.Drawing.Size(162, 28)
        Me.tmiLoadE.Text = "Layout E"
        'TmiRenameE
        Me.TmiRenameE.Name = "TmiRenameE"
        Me.TmiRenameE.Size = New System.Drawing.Size(156, 28)
        Me.TmiRenameE.Text = "Rename"
        'tmiLoadF
        Me.tmiLoadF.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiRenameF})
        Me.tmiLoadF.Image = CType(resources.GetObject("tmiLoadF.Image"), System.Drawing.Image)
        Me.tmiLoadF.Name = "tmiLoadF"
        Me.tmiLoadF.Size = New System.Drawing.Size(162, 28)
        Me.tmiLoadF.Text = "Layout F"
        'TmiRenameF
        Me.TmiRenameF.Name = "TmiRenameF"
        Me.TmiRenameF.Size = New System.Drawing.Size(156, 28)
        Me.TmiRenameF.Text = "Rename"
        'tmiLoadG
        Me.tmiLoadG.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiRenameG})
        Me.tmiLoadG.Image = CType(resources.GetObject("tmiLoadG.Image"), System.Drawing.Image)
        Me.tmiLoadG.Name = "tmiLoadG"
        Me.tmiLoadG.Size = New System.Drawing.Size(162, 28)
        Me.tmiLoadG.Text = "Layout G"
        'TmiRenameG
        Me.TmiRenameG.Name = "TmiRenameG"
        Me.TmiRenameG.Size = New System.Drawing.Size(156, 28)
        Me.TmiRenameG.Text = "Rename"
        'tmiLoadH
        Me.tmiLoadH.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiRenameH})
        Me.tmiLoadH.Image = CType(resources.GetObject("tmiLoadH.Image"), System.Drawing.Image)
        Me.tmiLoadH.Name = "tmiLoadH"
        Me.tmiLoadH.Size = New System.Drawing.Size(162, 28)
        Me.tmiLoadH.Text = "Layout H"
        'TmiRenameH
        Me.TmiRenameH.Name = "TmiRenameH"
        Me.TmiRenameH.Size = New System.Drawing.Size(156, 28)
        Me.TmiRenameH.Text = "Rename"
        'tmiLoadOtherClass
        Me.tmiLoadOtherClass.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiLayoutsClass0, Me.TmiLayoutsClass1, Me.TmiLayoutsClass2, Me.TmiLayoutsClass3, Me.TmiLayoutsClass4, Me.TmiLayoutsClass5, Me.TmiLayoutsClass6, Me.TmiLayoutsClass7})
        Me.tmiLoadOtherClass.Name = "tmiLoadOtherClass"
        Me.tmiLoadOtherClass.Size = New System.Drawing.Size(458, 28)
        Me.tmiLoadOtherClass.Text = "Load Arrangement From Another Class"
        'TmiLayoutsClass0
        Me.TmiLayoutsClass0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiLayout0A, Me.TmiLayout0B, Me.TmiLayout0C, Me.TmiLayout0D, Me.TmiLayout0E, Me.TmiLayout0F, Me.TmiLayout0G, Me.TmiLayout0H})
        Me.TmiLayoutsClass0.Name = "TmiLayoutsClass0"
        Me.TmiLayoutsClass0.Size = New System.Drawing.Size(146, 28)
        Me.TmiLayoutsClass0.Text = "Class 0"
        'TmiLayout0A
        Me.TmiLayout0A.Name = "TmiLayout0A"
        Me.TmiLayout0A.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout0A.Text = "A"
        'TmiLayout0B
        Me.TmiLayout0B.Name = "TmiLayout0B"
        Me.TmiLayout0B.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout0B.Text = "B"
        'TmiLayout0C
        Me.TmiLayout0C.Name = "TmiLayout0C"
        Me.TmiLayout0C.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout0C.Text = "C"
        'TmiLayout0D
        Me.TmiLayout0D.Name = "TmiLayout0D"
        Me.TmiLayout0D.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout0D.Text = "D"
        'TmiLayout0E
        Me.TmiLayout0E.Name = "TmiLayout0E"
        Me.TmiLayout0E.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout0E.Text = "E"
        'TmiLayout0F
        Me.TmiLayout0F.Name = "TmiLayout0F"
        Me.TmiLayout0F.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout0F.Text = "F"
        'TmiLayout0G
        Me.TmiLayout0G.Name = "TmiLayout0G"
        Me.TmiLayout0G.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout0G.Text = "G"
        'TmiLayout0H
        Me.TmiLayout0H.Name = "TmiLayout0H"
        Me.TmiLayout0H.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout0H.Text = "H"
        'TmiLayoutsClass1
        Me.TmiLayoutsClass1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiLayout1A, Me.TmiLayout1B, Me.TmiLayout1C, Me.TmiLayout1D, Me.TmiLayout1E, Me.TmiLayout1F, Me.TmiLayout1G, Me.TmiLayout1H})
        Me.TmiLayoutsClass1.Name = "TmiLayoutsClass1"
        Me.TmiLayoutsClass1.Size = New System.Drawing.Size(146, 28)
        Me.TmiLayoutsClass1.Text = "Class 1"
        'TmiLayout1A
        Me.TmiLayout1A.Name = "TmiLayout1A"
        Me.TmiLayout1A.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout1A.Text = "A"
        'TmiLayout1B
        Me.TmiLayout1B.Name = "TmiLayout1B"
        Me.TmiLayout1B.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout1B.Text = "B"
        'TmiLayout1C
        Me.TmiLayout1C.Name = "TmiLayout1C"
        Me.TmiLayout1C.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout1C.Text = "C"
        'TmiLayout1D
        Me.TmiLayout1D.Name = "TmiLayout1D"
        Me.TmiLayout1D.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout1D.Text = "D"
        'TmiLayout1E
        Me.TmiLayout1E.Name = "TmiLayout1E"
        Me.TmiLayout1E.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout1E.Text = "E"
        'TmiLayout1F
        Me.TmiLayout1F.Name = "TmiLayout1F"
        Me.TmiLayout1F.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout1F.Text = "F"
        'TmiLayout1G
        Me.TmiLayout1G.Name = "TmiLayout1G"
        Me.TmiLayout1G.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout1G.Text = "G"
        'TmiLayout1H
        Me.TmiLayout1H.Name = "TmiLayout1H"
        Me.TmiLayout1H.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout1H.Text = "H"
        'TmiLayoutsClass2
        Me.TmiLayoutsClass2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiLayout2A, Me.TmiLayout2B, Me.TmiLayout2C, Me.TmiLayout2D, Me.TmiLayout2E, Me.TmiLayout2F, Me.TmiLayout2G, Me.TmiLayout2H})
        Me.TmiLayoutsClass2.Name = "TmiLayoutsClass2"
        Me.TmiLayoutsClass2.Size = New System.Drawing.Size(146, 28)
        Me.TmiLayoutsClass2.Text = "Class 2"
        'TmiLayout2A
        Me.TmiLayout2A.Name = "TmiLayout2A"
        Me.TmiLayout2A.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout2A.Text = "A"
        'TmiLayout2B
        Me.TmiLayout2B.Name = "TmiLayout2B"
        Me.TmiLayout2B.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout2B.Text = "B"
        'TmiLayout2C
        Me.TmiLayout2C.Name = "TmiLayout2C"
        Me.TmiLayout2C.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout2C.Text = "C"
        'TmiLayout2D
        Me.TmiLayout2D.Name = "TmiLayout2D"
        Me.TmiLayout2D.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout2D.Text = "D"
        'TmiLayout2E
        Me.TmiLayout2E.Name = "TmiLayout2E"
        Me.TmiLayout2E.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout2E.Text = "E"
        'TmiLayout2F
        Me.TmiLayout2F.Name = "TmiLayout2F"
        Me.TmiLayout2F.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout2F.Text = "F"
        'TmiLayout2G
        Me.TmiLayout2G.Name = "TmiLayout2G"
        Me.TmiLayout2G.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout2G.Text = "G"
        'TmiLayout2H
        Me.TmiLayout2H.Name = "TmiLayout2H"
        Me.TmiLayout2H.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout2H.Text = "H"
        'TmiLayoutsClass3
        Me.TmiLayoutsClass3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiLayout3A, Me.TmiLayout3B, Me.TmiLayout3C, Me.TmiLayout3D, Me.TmiLayout3E, Me.TmiLayout3F, Me.TmiLayout3G, Me.TmiLayout3H})
        Me.TmiLayoutsClass3.Name = "TmiLayoutsClass3"
        Me.TmiLayoutsClass3.Size = New System.Drawing.Size(146, 28)
        Me.TmiLayoutsClass3.Text = "Class 3"
        'TmiLayout3A
        Me.TmiLayout3A.Name = "TmiLayout3A"
        Me.TmiLayout3A.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout3A.Text = "A"
        'TmiLayout3B
        Me.TmiLayout3B.Name = "TmiLayout3B"
        Me.TmiLayout3B.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout3B.Text = "B"
        'TmiLayout3C
        Me.TmiLayout3C.Name = "TmiLayout3C"
        Me.TmiLayout3C.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout3C.Text = "C"
        'TmiLayout3D
        Me.TmiLayout3D.Name = "TmiLayout3D"
        Me.TmiLayout3D.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout3D.Text = "D"
        'TmiLayout3E
        Me.TmiLayout3E.Name = "TmiLayout3E"
        Me.TmiLayout3E.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout3E.Text = "E"
        'TmiLayout3F
        Me.TmiLayout3F.Name = "TmiLayout3F"
        Me.TmiLayout3F.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout3F.Text = "F"
        'TmiLayout3G
        Me.TmiLayout3G.Name = "TmiLayout3G"
        Me.TmiLayout3G.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout3G.Text = "G"
        'TmiLayout3H
        Me.TmiLayout3H.Name = "TmiLayout3H"
        Me.TmiLayout3H.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout3H.Text = "H"
        'TmiLayoutsClass4
        Me.TmiLayoutsClass4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiLayout4A, Me.TmiLayout4B, Me.TmiLayout4C, Me.TmiLayout4D, Me.TmiLayout4E, Me.TmiLayout4F, Me.TmiLayout4G, Me.TmiLayout4H})
        Me.TmiLayoutsClass4.Name = "TmiLayoutsClass4"
        Me.TmiLayoutsClass4.Size = New System.Drawing.Size(146, 28)
        Me.TmiLayoutsClass4.Text = "Class 4"
        'TmiLayout4A
        Me.TmiLayout4A.Name = "TmiLayout4A"
        Me.TmiLayout4A.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout4A.Text = "A"
        'TmiLayout4B
        Me.TmiLayout4B.Name = "TmiLayout4B"
        Me.TmiLayout4B.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout4B.Text = "B"
        'TmiLayout4C
        Me.TmiLayout4C.Name = "TmiLayout4C"
        Me.TmiLayout4C.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout4C.Text = "C"
        'TmiLayout4D
        Me.TmiLayout4D.Name = "TmiLayout4D"
        Me.TmiLayout4D.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout4D.Text = "D"
        'TmiLayout4E
        Me.TmiLayout4E.Name = "TmiLayout4E"
        Me.TmiLayout4E.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout4E.Text = "E"
        'TmiLayout4F
        Me.TmiLayout4F.Name = "TmiLayout4F"
        Me.TmiLayout4F.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout4F.Text = "F"
        'TmiLayout4G
        Me.TmiLayout4G.Name = "TmiLayout4G"
        Me.TmiLayout4G.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout4G.Text = "G"
        'TmiLayout4H
        Me.TmiLayout4H.Name = "TmiLayout4H"
        Me.TmiLayout4H.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout4H.Text = "H"
        'TmiLayoutsClass5
        Me.TmiLayoutsClass5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiLayout5A, Me.TmiLayout5B, Me.TmiLayout5C, Me.TmiLayout5D, Me.TmiLayout5E, Me.TmiLayout5F, Me.TmiLayout5G, Me.TmiLayout5H})
        Me.TmiLayoutsClass5.Name = "TmiLayoutsClass5"
        Me.TmiLayoutsClass5.Size = New System.Drawing.Size(146, 28)
        Me.TmiLayoutsClass5.Text = "Class 5"
        'TmiLayout5A
        Me.TmiLayout5A.Name = "TmiLayout5A"
        Me.TmiLayout5A.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout5A.Text = "A"
        'TmiLayout5B
        Me.TmiLayout5B.Name = "TmiLayout5B"
        Me.TmiLayout5B.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout5B.Text = "B"
        'TmiLayout5C
        Me.TmiLayout5C.Name = "TmiLayout5C"
        Me.TmiLayout5C.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout5C.Text = "C"
        'TmiLayout5D
        Me.TmiLayout5D.Name = "TmiLayout5D"
        Me.TmiLayout5D.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout5D.Text = "D"
        'TmiLayout5E
        Me.TmiLayout5E.Name = "TmiLayout5E"
        Me.TmiLayout5E.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout5E.Text = "E"
        'TmiLayout5F
        Me.TmiLayout5F.Name = "TmiLayout5F"
        Me.TmiLayout5F.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout5F.Text = "F"
        'TmiLayout5G
        Me.TmiLayout5G.Name = "TmiLayout5G"
        Me.TmiLayout5G.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout5G.Text = "G"
        'TmiLayout5H
        Me.TmiLayout5H.Name = "TmiLayout5H"
        Me.TmiLayout5H.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout5H.Text = "H"
        'TmiLayoutsClass6
        Me.TmiLayoutsClass6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiLayout6A, Me.TmiLayout6B, Me.TmiLayout6C, Me.TmiLayout6D, Me.TmiLayout6E, Me.TmiLayout6F, Me.TmiLayout6G, Me.TmiLayout6H})
        Me.TmiLayoutsClass6.Name = "TmiLayoutsClass6"
        Me.TmiLayoutsClass6.Size = New System.Drawing.Size(146, 28)
        Me.TmiLayoutsClass6.Text = "Class 6"
        'TmiLayout6A
        Me.TmiLayout6A.Name = "TmiLayout6A"
        Me.TmiLayout6A.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout6A.Text = "A"
        'TmiLayout6B
        Me.TmiLayout6B.Name = "TmiLayout6B"
        Me.TmiLayout6B.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout6B.Text = "B"
        'TmiLayout6C
        Me.TmiLayout6C.Name = "TmiLayout6C"
        Me.TmiLayout6C.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout6C.Text = "C"
        'TmiLayout6D
        Me.TmiLayout6D.Name = "TmiLayout6D"
        Me.TmiLayout6D.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout6D.Text = "D"
        'TmiLayout6E
        Me.TmiLayout6E.Name = "TmiLayout6E"
        Me.TmiLayout6E.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout6E.Text = "E"
        'TmiLayout6F
        Me.TmiLayout6F.Name = "TmiLayout6F"
        Me.TmiLayout6F.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout6F.Text = "F"
        'TmiLayout6G
        Me.TmiLayout6G.Name = "TmiLayout6G"
        Me.TmiLayout6G.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout6G.Text = "G"
        'TmiLayout6H
        Me.TmiLayout6H.Name = "TmiLayout6H"
        Me.TmiLayout6H.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout6H.Text = "H"
        'TmiLayoutsClass7
        Me.TmiLayoutsClass7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiLayout7A, Me.TmiLayout7B, Me.TmiLayout7C, Me.TmiLayout7D, Me.TmiLayout7E, Me.TmiLayout7F, Me.TmiLayout7G, Me.TmiLayout7H})
        Me.TmiLayoutsClass7.Name = "TmiLayoutsClass7"
        Me.TmiLayoutsClass7.Size = New System.Drawing.Size(146, 28)
        Me.TmiLayoutsClass7.Text = "Class 7"
        'TmiLayout7A
        Me.TmiLayout7A.Name = "TmiLayout7A"
        Me.TmiLayout7A.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout7A.Text = "A"
        'TmiLayout7B
        Me.TmiLayout7B.Name = "TmiLayout7B"
        Me.TmiLayout7B.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout7B.Text = "B"
        'TmiLayout7C
        Me.TmiLayout7C.Name = "TmiLayout7C"
        Me.TmiLayout7C.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout7C.Text = "C"
        'TmiLayout7D
        Me.TmiLayout7D.Name = "TmiLayout7D"
        Me.TmiLayout7D.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout7D.Text = "D"
        'TmiLayout7E
        Me.TmiLayout7E.Name = "TmiLayout7E"
        Me.TmiLayout7E.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout7E.Text = "E"
        'TmiLayout7F
        Me.TmiLayout7F.Name = "TmiLayout7F"
        Me.TmiLayout7F.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout7F.Text = "F"
        'TmiLayout7G
        Me.TmiLayout7G.Name = "TmiLayout7G"
        Me.TmiLayout7G.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout7G.Text = "G"
        'TmiLayout7H
        Me.TmiLayout7H.Name = "TmiLayout7H"
        Me.TmiLayout7H.Size = New System.Drawing.Size(106, 28)
        Me.TmiLayout7H.Text = "H"
        'TmiResetLayout
        Me.TmiResetLayout.Name = "TmiResetLayout"
        Me.TmiResetLayout.Size = New System.Drawing.Size(458, 28)
        Me.TmiResetLayout.Text = "Reset to default layout"
        'TmiUndo
        Me.TmiUndo.Enabled = False
        Me.TmiUndo.Name = "TmiUndo"
        Me.TmiUndo.Size = New System.Drawing.Size(458, 28)
        Me.TmiUndo.Text = "         Undo Layout Change"
        'ToolStripSeparator8
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(455, 6)
        'tmiSaveCurrent
        Me.tmiSaveCurrent.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiSaveLayoutA, Me.tmiSaveLayoutB, Me.tmiSaveLayoutC, Me.tmiSaveLayoutD, Me.tmiSaveLayoutE, Me.TmiSaveLayoutF, Me.TmiSaveLayoutG, Me.TmiSaveLayoutH})
        Me.tmiSaveCurrent.Name = "tmiSaveCurrent"
        Me.tmiSaveCurrent.Size = New System.Drawing.Size(458, 28)
        Me.tmiSaveCurrent.Text = "Save Current Arrangement As..."
        'tmiSaveLayoutA
        Me.tmiSaveLayoutA.Name = "tmiSaveLayoutA"
        Me.tmiSaveLayoutA.Size = New System.Drawing.Size(162, 28)
        Me.tmiSaveLayoutA.Text = "Layout A"
        'tmiSaveLayoutB
        Me.tmiSaveLayoutB.Name = "tmiSaveLayoutB"
        Me.tmiSaveLayoutB.Size = New System.Drawing.Size(162, 28)
        Me.tmiSaveLayoutB.Text = "Layout B"
        'tmiSaveLayoutC
        Me.tmiSaveLayoutC.Name = "tmiSaveLayoutC"
        Me.tmiSaveLayoutC.Size = New System.Drawing.Size(162, 28)
        Me.tmiSaveLayoutC.Text = "Layout C"
        'tmiSaveLayoutD
        Me.tmiSaveLayoutD.Name = "tmiSaveLayoutD"
        Me.tmiSaveLayoutD.Size = New System.Drawing.Size(162, 28)
        Me.tmiSaveLayoutD.Text = "Layout D"
        'tmiSaveLayoutE
        Me.tmiSaveLayoutE.Name = "tmiSaveLayoutE"
        Me.tmiSaveLayoutE.Size = New System.Drawing.Size(162, 28)
        Me.tmiSaveLayoutE.Text = "Layout E"
        'TmiSaveLayoutF
        Me.TmiSaveLayoutF.Name = "TmiSaveLayoutF"
        Me.TmiSaveLayoutF.Size = New System.Drawing.Size(162, 28)
        Me.TmiSaveLayoutF.Text = "Layout F"
        'TmiSaveLayoutG
        Me.TmiSaveLayoutG.Name = "TmiSaveLayoutG"
        Me.TmiSaveLayoutG.Size = New System.Drawing.Size(162, 28)
        Me.TmiSaveLayoutG.Text = "Layout G"
        'TmiSaveLayoutH
        Me.TmiSaveLayoutH.Name = "TmiSaveLayoutH"
        Me.TmiSaveLayoutH.Size = New System.Drawing.Size(162, 28)
        Me.TmiSaveLayoutH.Text = "Layout H"
        'tmiRenameLayouts
        Me.tmiRenameLayouts.Name = "tmiRenameLayouts"
        Me.tmiRenameLayouts.Size = New System.Drawing.Size(458, 28)
        Me.tmiRenameLayouts.Text = "Rename Layouts..."
        'ToolStripSeparator7
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(455, 6)
        'tmiAdjustments
        Me.tmiAdjustments.Name = "tmiAdjustments"
        Me.tmiAdjustments.Size = New System.Drawing.Size(458, 28)
        Me.tmiAdjustments.Text = "Picture adjustments..."
        'TmiTbFontSize
        Me.TmiTbFontSize.Name = "TmiTbFontSize"
        Me.TmiTbFontSize.Size = New System.Drawing.Size(458, 28)
        Me.TmiTbFontSize.Text = "Use recommended toolbar sizing for this screen"
        Me.TmiTbFontSize.Visible = False
        'TmiUnhideAll
        Me.TmiUnhideAll.Name = "TmiUnhideAll"
        Me.TmiUnhideAll.Size = New System.Drawing.Size(458, 28)
        Me.TmiUnhideAll.Text = "Unhide All"
        'TmiUnhide
        Me.TmiUnhide.Name = "TmiUnhide"
        Me.TmiUnhide.Size = New System.Drawing.Size(458, 28)
        Me.TmiUnhide.Text = "Unhide...."
        'TmiShowHidePoints
        Me.TmiShowHidePoints.Name = "TmiShowHidePoints"
        Me.TmiShowHidePoints.Size = New System.Drawing.Size(458, 28)
        Me.TmiShowHidePoints.Text = "Show points on avatars"
        'TmiShowHideNames
        Me.TmiShowHideNames.Name = "TmiShowHideNames"
        Me.TmiShowHideNames.Size = New System.Drawing.Size(458, 28)
        Me.TmiShowHideNames.Text = "Show names on avatars"
        'TmiShowHideExitTime
        Me.TmiShowHideExitTime.Name = "TmiShowHideExitTime"
        Me.TmiShowHideExitTime.Size = New System.Drawing.Size(458, 28)
        Me.TmiShowHideExitTime.Text = "Show exit and tardy times on avatars"
        'TmiClearGoldStars
        Me.TmiClearGoldStars.Name = "TmiClearGoldStars"
        Me.TmiClearGoldStars.Size = New System.Drawing.Size(458, 28)
        Me.TmiClearGoldStars.Text = "Clear Gold Stars"
        'TmiBackgrounds
        Me.TmiBackgrounds.Name = "TmiBackgrounds"
        Me.TmiBackgrounds.Size = New System.Drawing.Size(458, 28)
        Me.TmiBackgrounds.Text = "Backgrounds...."
        'tmiFlashCards
        Me.tmiFlashCards.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiFlash1Line, Me.tmiFullSize, Me.tmiChallenge, Me.TmiCompetition, Me.ToolStripSeparator1, Me.tmiAutomated, Me.tmiManual, Me.tmiAutoRandom, Me.tmiManualRandom, Me.ToolStripSeparator19, Me.tmiFlashSequential, Me.tmiFlashRandom, Me.ToolStripSeparator20, Me.TmiHideSequenceNumbers, Me.TmiShowSequenceNumbers, Me.TmiReverse, Me.ToolStripSeparator21})
        Me.tmiFlashCards.Name = "tmiFlashCards"
        Me.tmiFlashCards.Size = New System.Drawing.Size(110, 27)
        Me.tmiFlashCards.Text = "Flash Cards"
        'TmiFlash1Line
        Me.TmiFlash1Line.Name = "TmiFlash1Line"
        Me.TmiFlash1Line.Size = New System.Drawing.Size(452, 28)
        Me.TmiFlash1Line.Text = "Show Flash/Whiteboard as 1 line below toolbar"
        'tmiFullSize
        Me.tmiFullSize.Name = "tmiFullSize"
        Me.tmiFullSize.Size = New System.Drawing.Size(452, 28)
        Me.tmiFullSize.Text = "Show full size"
        'tmiChallenge
        Me.tmiChallenge.Name = "tmiChallenge"
        Me.tmiChallenge.Size = New System.Drawing.Size(452, 28)
        Me.tmiChallenge.Text = "Challenge rounds"
        'TmiCompetition
        Me.TmiCompetition.Name = "TmiCompetition"
        Me.TmiCompetition.Size = New System.Drawing.Size(452, 28)
        Me.TmiCompetition.Text = "Competition"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(449, 6)
        'tmiAutomated
        Me.tmiAutomated.Name = "tmiAutomated"
        Me.tmiAutomated.Size = New System.Drawing.Size(452, 28)
        Me.tmiAutomated.Text = "     Automated"
        'tmiManual
        Me.tmiManual.Name = "tmiManual"
        Me.tmiManual.Size = New System.Drawing.Size(452, 28)
        Me.tmiManual.Text = "     Manual"
        'tmiAutoRandom
        Me.tmiAutoRandom.Name = "tmiAutoRandom"
        Me.tmiAutoRandom.Size = New System.Drawing.Size(452, 28)
        Me.tmiAutoRandom.Text = "     Automated with random student"
        'tmiManualRandom
        Me.tmiManualRandom.Name = "tmiManualRandom"
        Me.tmiManualRandom.Size = New System.Drawing.Size(452, 28)
        Me.tmiManualRandom.Text = "     Manual with random student"
        'ToolStripSeparator19
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(449, 6)
        'tmiFlashSequential
        Me.tmiFlashSequential.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiContinue, Me.TmiStartOver})
        Me.tmiFlashSequential.Name = "tmiFlashSequential"
        Me.tmiFlashSequential.Size = New System.Drawing.Size(452, 28)
        Me.tmiFlashSequential.Text = "     Show sequentially"
        'TmiContinue
        Me.TmiContinue.AccessibleDescription = "TmiStartOver"
        Me.TmiContinue.Name = "TmiContinue"
        Me.TmiContinue.Size = New System.Drawing.Size(170, 28)
        Me.TmiContinue.Text = "Continue"
        'TmiStartOver
        Me.TmiStartOver.Name = "TmiStartOver"
        Me.TmiStartOver.Size = New System.Drawing.Size(170, 28)
        Me.TmiStartOver.Text = "Start Over"
        'tmiFlashRandom
        Me.tmiFlashRandom.Name = "tmiFlashRandom"
        Me.tmiFlashRandom.Size = New System.Drawing.Size(452, 28)
        Me.tmiFlashRandom.Text = "     Show randomly"
        'ToolStripSeparator20
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(449, 6)
        'TmiHideSequenceNumbers
        Me.TmiHideSequenceNumbers.Name = "TmiHideSequenceNumbers"
        Me.TmiHideSequenceNumbers.Size = New System.Drawing.Size(452, 28)
        Me.TmiHideSequenceNumbers.Text = "     Hide sequence numbers"
        'TmiShowSequenceNumbers
        Me.TmiShowSequenceNumbers.Name = "TmiShowSequenceNumbers"
        Me.TmiShowSequenceNumbers.Size = New System.Drawing.Size(452, 28)
        Me.TmiShowSequenceNumbers.Text = "     Show sequence numbers"
        'TmiReverse
        Me.TmiReverse.Name = "TmiReverse"
        Me.TmiReverse.Size = New System.Drawing.Size(452, 28)
        Me.TmiReverse.Text = "     Reversed--swap question and answer"
        'ToolStripSeparator21
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(449, 6)
        'tmiPractice
        Me.tmiPractice.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiShowPractice2, Me.TmiMultipleChoice2, Me.ToolStripSeparator5, Me.TmiShow2, Me.TmiShow3, Me.TmiShow4, Me.TmiShow5, Me.ToolStripSeparator17, Me.tmiAllQuestions, Me.tmiPreviousPractice, Me.ToolStripSeparator16, Me.tmiPracticeRandom, Me.tmiPracticeSequential, Me.ToolStripSeparator14, Me.tmiPracticeReverse, Me.ToolStripSeparator15, Me.TmiClearStudents, Me.TmiSelectLeft, Me.TmiSelectRight, Me.TmiReveal})
        Me.tmiPractice.Name = "tmiPractice"
        Me.tmiPractice.Size = New System.Drawing.Size(84, 27)
        Me.tmiPractice.Text = "Practice"
        'tmiShowPractice2
        Me.tmiShowPractice2.Name = "tmiShowPractice2"
        Me.tmiShowPractice2.Size = New System.Drawing.Size(567, 28)
        Me.tmiShowPractice2.Text = "Show Practice"
        'TmiMultipleChoice2
        Me.TmiMultipleChoice2.Name = "TmiMultipleChoice2"
        Me.TmiMultipleChoice2.Size = New System.Drawing.Size(567, 28)
        Me.TmiMultipleChoice2.Text = "Show Multiple Choice"
        'ToolStripSeparator5
        Me.ToolStripSeparator5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ToolStripSeparator5.Margin = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(564, 6)
        'TmiShow2
        Me.TmiShow2.Name = "TmiShow2"
        Me.TmiShow2.Size = New System.Drawing.Size(567, 28)
        Me.TmiShow2.Text = "     Show 2 questions"
        'TmiShow3
        Me.TmiShow3.Name = "TmiShow3"
        Me.TmiShow3.Size = New System.Drawing.Size(567, 28)
        Me.TmiShow3.Text = "     Show 3 questions"
        'TmiShow4
        Me.TmiShow4.Name = "TmiShow4"
        Me.TmiShow4.Size = New System.Drawing.Size(567, 28)
        Me.TmiShow4.Text = "     Show 4 questions"
        'TmiShow5
        Me.TmiShow5.Name = "TmiShow5"
        Me.TmiShow5.Size = New System.Drawing.Size(567, 28)
        Me.TmiShow5.Text = "     Show 5 questions"
        'ToolStripSeparator17
        Me.ToolStripSeparator17.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(564, 6)
        'tmiAllQuestions
        Me.tmiAllQuestions.Name = "tmiAllQuestions"
        Me.tmiAllQuestions.Size = New System.Drawing.Size(567, 28)
        Me.tmiAllQuestions.Text = "     Show all 10 with questions--toggle answers"
        'tmiPreviousPractice
        Me.tmiPreviousPractice.Name = "tmiPreviousPractice"
        Me.tmiPreviousPractice.Size = New System.Drawing.Size(567, 28)
        Me.tmiPreviousPractice.Text = "     Show/Hide questions from previous group in answer boxes"
        'ToolStripSeparator16
        Me.ToolStripSeparator16.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(564, 6)
        'tmiPracticeRandom
        Me.tmiPracticeRandom.Name = "tmiPracticeRandom"
        Me.tmiPracticeRandom.Size = New System.Drawing.Size(567, 28)
        Me.tmiPracticeRandom.Text = "     Show Randomly"
        'tmiPracticeSequential
        Me.tmiPracticeSequential.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiContinuePractice, Me.TmiStartOverPractice})
        Me.tmiPracticeSequential.Name = "tmiPracticeSequential"
        Me.tmiPracticeSequential.Size = New System.Drawing.Size(567, 28)
        Me.tmiPracticeSequential.Text = "     Show Sequentially"
        'TmiContinuePractice
        Me.TmiContinuePractice.Name = "TmiContinuePractice"
        Me.TmiContinuePractice.Size = New System.Drawing.Size(170, 28)
        Me.TmiContinuePractice.Text = "Continue"
        'TmiStartOverPractice
        Me.TmiStartOverPractice.Name = "TmiStartOverPractice"
        Me.TmiStartOverPractice.Size = New System.Drawing.Size(170, 28)
        Me.TmiStartOverPractice.Text = "Start Over"
        'ToolStripSeparator14
        Me.ToolStripSeparator14.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ToolStripSeparator14.Margin = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(564, 6)
        'tmiPracticeReverse
        Me.tmiPracticeReverse.Margin = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.tmiPracticeReverse.Name = "tmiPracticeReverse"
        Me.tmiPracticeReverse.Size = New System.Drawing.Size(567, 28)
        Me.tmiPracticeReverse.Text = "Reversed--swap question and answer"
        'ToolStripSeparator15
        Me.ToolStripSeparator15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ToolStripSeparator15.Margin = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(564, 6)
        'TmiClearStudents
        Me.TmiClearStudents.Name = "TmiClearStudents"
        Me.TmiClearStudents.Size = New System.Drawing.Size(567, 28)
        Me.TmiClearStudents.Text = "Clear All Selected Students"
        'TmiSelectLeft
        Me.TmiSelectLeft.Name = "TmiSelectLeft"
        Me.TmiSelectLeft.Size = New System.Drawing.Size(567, 28)
        Me.TmiSelectLeft.Text = "Select all students on left"
        'TmiSelectRight
        Me.TmiSelectRight.Name = "TmiSelectRight"
        Me.TmiSelectRight.Size = New System.Drawing.Size(567, 28)
        Me.TmiSelectRight.Text = "Select all students on right"
        'TmiReveal
        Me.TmiReveal.Name = "TmiReveal"
        Me.TmiReveal.Size = New System.Drawing.Size(567, 28)
        Me.TmiReveal.Text = "Reveal all answers now"
        'tmiView
        Me.tmiView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiEmergencies, Me.tmiNormal, Me.tmiLearn, Me.TmiStudentOrder, Me.tmiWhiteBoard, Me.TmiViewWhiteboardOrFlash, Me.ToolStripSeparator4, Me.tmiOpenRTF, Me.tmiShowLessonPlan, Me.TmiActivity1, Me.tmiActivity2, Me.tmiActivity3, Me.tmiActivity4, Me.tmiActivity5, Me.tmiActivity6, Me.tmiActivity7, Me.tmiActivity8})
        Me.tmiView.Name = "tmiView"
        Me.tmiView.Size = New System.Drawing.Size(60, 27)
        Me.tmiView.Text = "View"
        'TmiEmergencies
        Me.TmiEmergencies.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiEditInWord})
        Me.TmiEmergencies.Image = CType(resources.GetObject("TmiEmergencies.Image"), System.Drawing.Image)
        Me.TmiEmergencies.Name = "TmiEmergencies"
        Me.TmiEmergencies.Size = New System.Drawing.Size(452, 28)
        Me.TmiEmergencies.Text = "Emergency Procedures"
        'TmiEditInWord
        Me.TmiEditInWord.Name = "TmiEditInWord"
        Me.TmiEditInWord.Size = New System.Drawing.Size(266, 28)
        Me.TmiEditInWord.Text = "Edit in Word Processor"
        'tmiNormal
        Me.tmiNormal.Image = CType(resources.GetObject("tmiNormal.Image"), System.Drawing.Image)
        Me.tmiNormal.Name = "tmiNormal"
        Me.tmiNormal.Size = New System.Drawing.Size(452, 28)
        Me.tmiNormal.Text = "Seat Chart"
        'tmiLearn
        Me.tmiLearn.Image = CType(resources.GetObject("tmiLearn.Image"), System.Drawing.Image)
        Me.tmiLearn.Name = "tmiLearn"
        Me.tmiLearn.Size = New System.Drawing.Size(452, 28)
        Me.tmiLearn.Text = "Learn Names/Random Student"
        'TmiStudentOrder
        Me.TmiStudentOrder.Image = CType(resources.GetObject("TmiStudentOrder.Image"), System.Drawing.Image)
        Me.TmiStudentOrder.Name = "TmiStudentOrder"
        Me.TmiStudentOrder.Size = New System.Drawing.Size(452, 28)
        Me.TmiStudentOrder.Text = "Presentation Student Order...."
        'tmiWhiteBoard
        Me.tmiWhiteBoard.Image = CType(resources.GetObject("tmiWhiteBoard.Image"), System.Drawing.Image)
        Me.tmiWhiteBoard.Name = "tmiWhiteBoard"
        Me.tmiWhiteBoard.Size = New System.Drawing.Size(452, 28)
        Me.tmiWhiteBoard.Text = "White Board"
        'TmiViewWhiteboardOrFlash
        Me.TmiViewWhiteboardOrFlash.Name = "TmiViewWhiteboardOrFlash"
        Me.TmiViewWhiteboardOrFlash.Size = New System.Drawing.Size(452, 28)
        Me.TmiViewWhiteboardOrFlash.Text = "Show Flash/Whiteboard as 1 line below toolbar"
        'ToolStripSeparator4
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(449, 6)
        'tmiOpenRTF
        Me.tmiOpenRTF.Image = CType(resources.GetObject("tmiOpenRTF.Image"), System.Drawing.Image)
        Me.tmiOpenRTF.Name = "tmiOpenRTF"
        Me.tmiOpenRTF.Size = New System.Drawing.Size(452, 28)
        Me.tmiOpenRTF.Text = "View RTF file..."
        'tmiShowLessonPlan
        Me.tmiShowLessonPlan.Image = CType(resources.GetObject("tmiShowLessonPlan.Image"), System.Drawing.Image)
        Me.tmiShowLessonPlan.Name = "tmiShowLessonPlan"
        Me.tmiShowLessonPlan.Size = New System.Drawing.Size(452, 28)
        Me.tmiShowLessonPlan.Text = "Show Entire Lesson Plan"
        'TmiActivity1
        Me.TmiActivity1.Name = "TmiActivity1"
        Me.TmiActivity1.Size = New System.Drawing.Size(452, 28)
        Me.TmiActivity1.Text = "Activity 1"
        'tmiActivity2
        Me.tmiActivity2.Name = "tmiActivity2"
        Me.tmiActivity2.Size = New System.Drawing.Size(452, 28)
        Me.tmiActivity2.Text = "Activity 2"
        'tmiActivity3
        Me.tmiActivity3.Name = "tmiActivity3"
        Me.tmiActivity3.Size = New System.Drawing.Size(452, 28)
        Me.tmiActivity3.Text = "Activity 3"
        'tmiActivity4
        Me.tmiActivity4.Name = "tmiActivity4"
        Me.tmiActivity4.Size = New System.Drawing.Size(452, 28)
        Me.tmiActivity4.Text = "Activity 4"
        'tmiActivity5
        Me.tmiActivity5.Name = "tmiActivity5"
        Me.tmiActivity5.Size = New System.Drawing.Size(452, 28)
        Me.tmiActivity5.Text = "Activity 5"
        'tmiActivity6
        Me.tmiActivity6.Name = "tmiActivity6"
        Me.tmiActivity6.Size = New System.Drawing.Size(452, 28)
        Me.tmiActivity6.Text = "Activity 6"
        'tmiActivity7
        Me.tmiActivity7.Name = "tmiActivity7"
        Me.tmiActivity7.Size = New System.Drawing.Size(452, 28)
        Me.tmiActivity7.Text = "Activity 7"
        'tmiActivity8
        Me.tmiActivity8.Name = "tmiActivity8"
        Me.tmiActivity8.Size = New System.Drawing.Size(452, 28)
        Me.tmiActivity8.Text = "Activity 8"
        'TmiTimers
        Me.TmiTimers.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiSetStart, Me.tmiResetTimer, Me.ToolStripSeparator2, Me.tmiCountDown, Me.tmiCountUp, Me.tmiIntervals, Me.ToolStripSeparator3, Me.TmiBreakTimeNow, Me.TmiEndBreak})
        Me.TmiTimers.Name = "TmiTimers"
        Me.TmiTimers.Size = New System.Drawing.Size(74, 27)
        Me.TmiTimers.Text = "Timers"
        'tmiSetStart
        Me.tmiSetStart.Name = "tmiSetStart"
        Me.tmiSetStart.Size = New System.Drawing.Size(218, 28)
        Me.tmiSetStart.Text = "Set Timers..."
        'tmiResetTimer
        Me.tmiResetTimer.Name = "tmiResetTimer"
        Me.tmiResetTimer.Size = New System.Drawing.Size(218, 28)
        Me.tmiResetTimer.Text = "Reset"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(215, 6)
        'tmiCountDown
        Me.tmiCountDown.Name = "tmiCountDown"
        Me.tmiCountDown.Size = New System.Drawing.Size(218, 28)
        Me.tmiCountDown.Text = "Count Down"
        'tmiCountUp
        Me.tmiCountUp.Name = "tmiCountUp"
        Me.tmiCountUp.Size = New System.Drawing.Size(218, 28)
        Me.tmiCountUp.Text = "Count Up"
        'tmiIntervals
        Me.tmiIntervals.Name = "tmiIntervals"
        Me.tmiIntervals.Size = New System.Drawing.Size(218, 28)
        Me.tmiIntervals.Text = "Intervals"
        'ToolStripSeparator3
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(215, 6)
        'TmiBreakTimeNow
        Me.TmiBreakTimeNow.Name = "TmiBreakTimeNow"
        Me.TmiBreakTimeNow.Size = New System.Drawing.Size(218, 28)
        Me.TmiBreakTimeNow.Text = "Break Time Now"
        'TmiEndBreak
        Me.TmiEndBreak.Name = "TmiEndBreak"
        Me.TmiEndBreak.Size = New System.Drawing.Size(218, 28)
        Me.TmiEndBreak.Text = "End Break Now"
        'TmiPlanning
        Me.TmiPlanning.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiLessonPlanner, Me.tmiExportAll, Me.SetBuilderToolStripMenuItem1, Me.tmiQnA, Me.tmiEnterBdays})
        Me.TmiPlanning.Name = "TmiPlanning"
        Me.TmiPlanning.Size = New System.Drawing.Size(91, 27)
        Me.TmiPlanning.Text = "Planning"
        'tmiLessonPlanner
        Me.tmiLessonPlanner.Image = CType(resources.GetObject("tmiLessonPlanner.Image"), System.Drawing.Image)
        Me.tmiLessonPlanner.Name = "tmiLessonPlanner"
        Me.tmiLessonPlanner.Size = New System.Drawing.Size(317, 28)
        Me.tmiLessonPlanner.Text = "Lesson Planner..."
        'tmiExportAll
        Me.tmiExportAll.Name = "tmiExportAll"
        Me.tmiExportAll.Size = New System.Drawing.Size(317, 28)
        Me.tmiExportAll.Text = "     Export All Lesson Plans..."
        'SetBuilderToolStripMenuItem1
        Me.SetBuilderToolStripMenuItem1.Image = CType(resources.GetObject("SetBuilderToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SetBuilderToolStripMenuItem1.Name = "SetBuilderToolStripMenuItem1"
        Me.SetBuilderToolStripMenuItem1.Size = New System.Drawing.Size(317, 28)
        Me.SetBuilderToolStripMenuItem1.Text = "Create/edit Set Files..."
        'tmiQnA
        Me.tmiQnA.Image = CType(resources.GetObject("tmiQnA.Image"), System.Drawing.Image)
        Me.tmiQnA.Name = "tmiQnA"
        Me.tmiQnA.Size = New System.Drawing.Size(317, 28)
        Me.tmiQnA.Text = "Create Set From Course File..."
        'tmiEnterBdays
        Me.tmiEnterBdays.Image = CType(resources.GetObject("tmiEnterBdays.Image"), System.Drawing.Image)
        Me.tmiEnterBdays.Name = "tmiEnterBdays"
        Me.tmiEnterBdays.Size = New System.Drawing.Size(317, 28)
        Me.tmiEnterBdays.Text = "Enter Birthdays..."
        'TmiClassNorms
        Me.TmiClassNorms.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiRules, Me.ToolStripSeparator13, Me.TmiViewPoints, Me.TmiClassAverages, Me.TmiAttendanceToday, Me.TmiAttendanceLog, Me.tmiSignInOut})
        Me.TmiClassNorms.Name = "TmiClassNorms"
        Me.TmiClassNorms.Size = New System.Drawing.Size(118, 27)
        Me.TmiClassNorms.Text = "Class Norms"
        'TmiRules
        Me.TmiRules.Image = CType(resources.GetObject("TmiRules.Image"), System.Drawing.Image)
        Me.TmiRules.Name = "TmiRules"
        Me.TmiRules.Size = New System.Drawing.Size(267, 28)
        Me.TmiRules.Text = "Co-Created Norms..."
        'ToolStripSeparator13
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(264, 6)
        'TmiViewPoints
        Me.TmiViewPoints.Image = CType(resources.GetObject("TmiViewPoints.Image"), System.Drawing.Image)
        Me.TmiViewPoints.Name = "TmiViewPoints"
        Me.TmiViewPoints.Size = New System.Drawing.Size(267, 28)
        Me.TmiViewPoints.Text = "Class Tracking Data..."
        'TmiClassAverages
        Me.TmiClassAverages.Image = CType(resources.GetObject("TmiClassAverages.Image"), System.Drawing.Image)
        Me.TmiClassAverages.Name = "TmiClassAverages"
        Me.TmiClassAverages.Size = New System.Drawing.Size(267, 28)
        Me.TmiClassAverages.Text = "Compare Classes..."
        'TmiAttendanceToday
        Me.TmiAttendanceToday.Image = CType(resources.GetObject("TmiAttendanceToday.Image"), System.Drawing.Image)
        Me.TmiAttendanceToday.Name = "TmiAttendanceToday"
        Me.TmiAttendanceToday.Size = New System.Drawing.Size(267, 28)
        Me.TmiAttendanceToday.Text = "Today's Attendance..."
        'TmiAttendanceLog
        Me.TmiAttendanceLog.Image = My.Resources.Resources.Right2
        Me.TmiAttendanceLog.Name = "TmiAttendanceLog"
        Me.TmiAttendanceLog.Size = New System.Drawing.Size(267, 28)
        Me.TmiAttendanceLog.Text = "View Attendance Log"
        'tmiSignInOut
        Me.tmiSignInOut.Image = CType(resources.GetObject("tmiSignInOut.Image"), System.Drawing.Image)
        Me.tmiSignInOut.Name = "tmiSignInOut"
        Me.tmiSignInOut.Size = New System.Drawing.Size(267, 28)
        Me.tmiSignInOut.Text = "View Sign-in/out Log..."
        'TmiHelp
        Me.TmiHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiCheckForUpdates, Me.GartaZocomToolStripMenuItem, Me.TmiAbout, Me.TmiWebSiteVideos, Me.TmiStudentPics, Me.TmiYouTube, Me.TmiGiveFeedback})
        Me.TmiHelp.Name = "TmiHelp"
        Me.TmiHelp.Size = New System.Drawing.Size(59, 27)
        Me.TmiHelp.Text = "Help"
        'TmiCheckForUpdates
        Me.TmiCheckForUpdates.Image = My.Resources.Resources.QuiverQ1
        Me.TmiCheckForUpdates.Name = "TmiCheckForUpdates"
        Me.TmiCheckForUpdates.Size = New System.Drawing.Size(372, 28)
        Me.TmiCheckForUpdates.Text = "Check For Updates"
        'GartaZocomToolStripMenuItem
        Me.GartaZocomToolStripMenuItem.Image = My.Resources.Resources.QuiverQ1
        Me.GartaZocomToolStripMenuItem.Name = "GartaZocomToolStripMenuItem"
        Me.GartaZocomToolStripMenuItem.Size = New System.Drawing.Size(372, 28)
        Me.GartaZocomToolStripMenuItem.Text = "GartaZo.example"
        'TmiAbout
        Me.TmiAbout.Image = My.Resources.Resources.QuiverQ1
        Me.TmiAbout.Name = "TmiAbout"
        Me.TmiAbout.Size = New System.Drawing.Size(372, 28)
        Me.TmiAbout.Text = "About GartaZo"
        'TmiWebSiteVideos
        Me.TmiWebSiteVideos.Image = My.Resources.Resources.QuiverQ1
        Me.TmiWebSiteVideos.Name = "TmiWebSiteVideos"
        Me.TmiWebSiteVideos.Size = New System.Drawing.Size(372, 28)
        Me.TmiWebSiteVideos.Text = "Training Videos on gartazo.example"
        'TmiStudentPics
        Me.TmiStudentPics.Image = My.Resources.Resources.QuiverQ1
        Me.TmiStudentPics.Name = "TmiStudentPics"
        Me.TmiStudentPics.Size = New System.Drawing.Size(372, 28)
        Me.TmiStudentPics.Text = "Help getting student pics"
        'TmiYouTube
        Me.TmiYouTube.Image = CType(resources.GetObject("TmiYouTube.Image"), System.Drawing.Image)
        Me.TmiYouTube.Name = "TmiYouTube"
        Me.TmiYouTube.Size = New System.Drawing.Size(372, 28)
        Me.TmiYouTube.Text = "Training Videos on Youtube Channel"
        'TmiGiveFeedback
        Me.TmiGiveFeedback.Image = My.Resources.Resources.www
        Me.TmiGiveFeedback.Name = "TmiGiveFeedback"
        Me.TmiGiveFeedback.Size = New System.Drawing.Size(372, 28)
        Me.TmiGiveFeedback.Text = "Give Feedback"
        'TmiTest
        Me.TmiTest.Name = "TmiTest"
        Me.TmiTest.Size = New System.Drawing.Size(52, 27)
        Me.TmiTest.Text = "test"
        Me.TmiTest.Visible = False
        'ToolStripMenuItem1
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(12, 27)
        'lblName09
        Me.lblName09.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblName09.AutoSize = True
        Me.lblName09.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName09.Location = New System.Drawing.Point(0, 73)
        Me.lblName09.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName09.Name = "lblName09"
        Me.lblName09.Size = New System.Drawing.Size(45, 17)
        Me.lblName09.TabIndex = 22
        Me.lblName09.Text = "Name"
        Me.lblName09.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName09.Visible = False
        'lblName07
        Me.lblName07.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblName07.AutoSize = True
        Me.lblName07.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName07.Location = New System.Drawing.Point(0, 73)
        Me.lblName07.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName07.Name = "lblName07"
        Me.lblName07.Size = New System.Drawing.Size(45, 17)
        Me.lblName07.TabIndex = 19
        Me.lblName07.Text = "Name"
        Me.lblName07.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName07.Visible = False
        'lblName06
        Me.lblName06.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblName06.AutoSize = True
        Me.lblName06.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName06.Location = New System.Drawing.Point(0, 73)
        Me.lblName06.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName06.Name = "lblName06"
        Me.lblName06.Size = New System.Drawing.Size(45, 17)
        Me.lblName06.TabIndex = 18
        Me.lblName06.Text = "Name"
        Me.lblName06.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName06.Visible = False
        'lblName05
        Me.lblName05.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblName05.AutoSize = True
        Me.lblName05.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName05.Location = New System.Drawing.Point(0, 73)
        Me.lblName05.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName05.Name = "lblName05"
        Me.lblName05.Size = New System.Drawing.Size(45, 17)
        Me.lblName05.TabIndex = 17
        Me.lblName05.Text = "Name"
        Me.lblName05.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName05.Visible = False
        'lblName04
        Me.lblName04.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblName04.AutoSize = True
        Me.lblName04.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName04.Location = New System.Drawing.Point(0, 73)
        Me.lblName04.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName04.Name = "lblName04"
        Me.lblName04.Size = New System.Drawing.Size(45, 17)
        Me.lblName04.TabIndex = 16
        Me.lblName04.Text = "Name"
        Me.lblName04.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName04.Visible = False
        'lblName03
        Me.lblName03.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblName03.AutoSize = True
        Me.lblName03.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName03.Location = New System.Drawing.Point(0, 73)
        Me.lblName03.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName03.Name = "lblName03"
        Me.lblName03.Size = New System.Drawing.Size(45, 17)
        Me.lblName03.TabIndex = 15
        Me.lblName03.Text = "Name"
        Me.lblName03.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName03.Visible = False
        'lblName02
        Me.lblName02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblName02.AutoSize = True
        Me.lblName02.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName02.Location = New System.Drawing.Point(0, 73)
        Me.lblName02.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName02.Name = "lblName02"
        Me.lblName02.Size = New System.Drawing.Size(45, 17)
        Me.lblName02.TabIndex = 14
        Me.lblName02.Text = "Name"
        Me.lblName02.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName02.Visible = False
        'lblName01
        Me.lblName01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblName01.AutoSize = True
        Me.lblName01.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName01.Location = New System.Drawing.Point(0, 73)
        Me.lblName01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName01.Name = "lblName01"
        Me.lblName01.Size = New System.Drawing.Size(45, 17)
        Me.lblName01.TabIndex = 21
        Me.lblName01.Text = "Name"
        Me.lblName01.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName01.Visible = False
        'cmsSeat
        Me.cmsSeat.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cmsSeat.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tmiSelectParticipant, Me.TmiExit, Me.tmiAbsent, Me.TmiTardy, Me.ToolStripSeparator18, Me.tmiChangePicture, Me.tmiAssigned, Me.tmiDoNotSitBy, Me.tmiHideSeat, Me.TmiDoNotSelectToday, Me.TmiBdayCelebrated, Me.ToolStripSeparator12, Me.tmiProfile, Me.ToolStripSeparator11, Me.tmiCellPhone, Me.TmiTalking, Me.TmiFoodDrink, Me.TmiPrepared, Me.TmiCleanUp, Me.TmiOther, Me.TmiGoldStar, Me.TmiUndoLast})
        Me.cmsSeat.Name = "ContextMenuStrip1"
        Me.cmsSeat.Size = New System.Drawing.Size(213, 516)
        'tmiSelectParticipant
        Me.tmiSelectParticipant.Name = "tmiSelectParticipant"
        Me.tmiSelectParticipant.Size = New System.Drawing.Size(212, 26)
        Me.tmiSelectParticipant.Text = "Select Participant"
        'TmiExit
        Me.TmiExit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TmiUndoLastExit})
        Me.TmiExit.Name = "TmiExit"
        Me.TmiExit.Size = New System.Drawing.Size(212, 26)
        Me.TmiExit.Text = "Exit"
        'TmiUndoLastExit
        Me.TmiUndoLastExit.Name = "TmiUndoLastExit"
        Me.TmiUndoLastExit.Size = New System.Drawing.Size(183, 26)
        Me.TmiUndoLastExit.Text = "Undo last exit"
        'tmiAbsent
        Me.tmiAbsent.Name = "tmiAbsent"
        Me.tmiAbsent.Size = New System.Drawing.Size(212, 26)
        Me.tmiAbsent.Text = "Absent"
        'TmiTardy
        Me.TmiTardy.Name = "TmiTardy"
        Me.TmiTardy.Size = New System.Drawing.Size(212, 26)
        Me.TmiTardy.Text = "Tardy"
        'ToolStripSeparator18
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(209, 6)
        'tmiChangePicture
        Me.tmiChangePicture.Name = "tmiChangePicture"
        Me.tmiChangePicture.Size = New System.Drawing.Size(212, 26)
        Me.tmiChangePicture.Text = "Change Picture..."
        'tmiAssigned
        Me.tmiAssigned.Name = "tmiAssigned"
        Me.tmiAssigned.Size = New System.Drawing.Size(212, 26)
        Me.tmiAssigned.Text = "Assign to this seat"
        'tmiDoNotSitBy
        Me.tmiDoNotSitBy.Name = "tmiDoNotSitBy"
        Me.tmiDoNotSitBy.Size = New System.Drawing.Size(212, 26)
        Me.tmiDoNotSitBy.Text = "Do not sit by..."
        'tmiHideSeat
        Me.tmiHideSeat.Name = "tmiHideSeat"
        Me.tmiHideSeat.Size = New System.Drawing.Size(212, 26)
        Me.tmiHideSeat.Text = "Hide this seat"
        'TmiDoNotSelectToday
        Me.TmiDoNotSelectToday.Name = "TmiDoNotSelectToday"
        Me.TmiDoNotSelectToday.Size = New System.Drawing.Size(212, 26)
        Me.TmiDoNotSelectToday.Text = "Do not select today"
        'TmiBdayCelebrated
        Me.TmiBdayCelebrated.Name = "TmiBdayCelebrated"
        Me.TmiBdayCelebrated.Size = New System.Drawing.Size(212, 26)
        Me.TmiBdayCelebrated.Text = "B'day celebrated"
        'ToolStripSeparator12
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(209, 6)
        'tmiProfile
        Me.tmiProfile.Name = "tmiProfile"
        Me.tmiProfile.Size = New System.Drawing.Size(212, 26)
        Me.tmiProfile.Text = "Profile..."
        'ToolStripSeparator11
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(209, 6)
        'tmiCellPhone
        Me.tmiCellPhone.Image = My.Resources.Resources.CellRed
        Me.tmiCellPhone.Name = "tmiCellPhone"
        Me.tmiCellPhone.Size = New System.Drawing.Size(212, 26)
        Me.tmiCellPhone.Text = "Cell Phone"
        'TmiTalking
        Me.TmiTalking.Image = My.Resources.Resources.talkingRed
        Me.TmiTalking.Name = "TmiTalking"
        Me.TmiTalking.Size = New System.Drawing.Size(212, 26)
        Me.TmiTalking.Text = "Talking"
        'TmiFoodDrink
        Me.TmiFoodDrink.Image = My.Resources.Resources.FoodRed
        Me.TmiFoodDrink.Name = "TmiFoodDrink"
        Me.TmiFoodDrink.Size = New System.Drawing.Size(212, 26)
        Me.TmiFoodDrink.Text = "Food/Drink"
        'TmiPrepared
        Me.TmiPrepared.Image = My.Resources.Resources.Prepared
        Me.TmiPrepared.Name = "TmiPrepared"
        Me.TmiPrepared.Size = New System.Drawing.Size(212, 26)
        Me.TmiPrepared.Text = "Prepared"
        'TmiCleanUp
        Me.TmiCleanUp.Image = My.Resources.Resources.BackPack
        Me.TmiCleanUp.Name = "TmiCleanUp"
        Me.TmiCleanUp.Size = New System.Drawing.Size(212, 26)
        Me.TmiCleanUp.Text = "Clean Up"
        'TmiOther
        Me.TmiOther.Image = My.Resources.Resources.Right2
        Me.TmiOther.Name = "TmiOther"
        Me.TmiOther.Size = New System.Drawing.Size(212, 26)
        Me.TmiOther.Text = "Other..."
        'TmiGoldStar
        Me.TmiGoldStar.Image = My.Resources.Resources.goldstar
        Me.TmiGoldStar.Name = "TmiGoldStar"
        Me.TmiGoldStar.Size = New System.Drawing.Size(212, 26)
        Me.TmiGoldStar.Text = "Gold Star"
        'TmiUndoLast
        Me.TmiUndoLast.Name = "TmiUndoLast"
        Me.TmiUndoLast.Size = New System.Drawing.Size(212, 26)
        Me.TmiUndoLast.Text = "Undo Last Tracking"
        'lblName19
        Me.lblName19.AutoSize = True
        Me.lblName19.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName19.Location = New System.Drawing.Point(0, 70)
        Me.lblName19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName19.Name = "lblName19"
        Me.lblName19.Size = New System.Drawing.Size(45, 17)
        Me.lblName19.TabIndex = 42
        Me.lblName19.Text = "Name"
        Me.lblName19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName19.Visible = False
        'lblName18
        Me.lblName18.AutoSize = True
        Me.lblName18.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName18.Location = New System.Drawing.Point(0, 70)
        Me.lblName18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName18.Name = "lblName18"
        Me.lblName18.Size = New System.Drawing.Size(45, 17)
        Me.lblName18.TabIndex = 40
        Me.lblName18.Text = "Name"
        Me.lblName18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName18.Visible = False
        'lblName15
        Me.lblName15.AutoSize = True
        Me.lblName15.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName15.Location = New System.Drawing.Point(0, 70)
        Me.lblName15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName15.Name = "lblName15"
        Me.lblName15.Size = New System.Drawing.Size(45, 17)
        Me.lblName15.TabIndex = 39
        Me.lblName15.Text = "Name"
        Me.lblName15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName15.Visible = False
        'lblName17
        Me.lblName17.AutoSize = True
        Me.lblName17.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName17.Location = New System.Drawing.Point(0, 70)
        Me.lblName17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName17.Name = "lblName17"
        Me.lblName17.Size = New System.Drawing.Size(45, 17)
        Me.lblName17.TabIndex = 38
        Me.lblName17.Text = "Name"
        Me.lblName17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName17.Visible = False
        'lblName16
        Me.lblName16.AutoSize = True
        Me.lblName16.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName16.Location = New System.Drawing.Point(0, 70)
        Me.lblName16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName16.Name = "lblName16"
        Me.lblName16.Size = New System.Drawing.Size(45, 17)
        Me.lblName16.TabIndex = 37
        Me.lblName16.Text = "Name"
        Me.lblName16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName16.Visible = False
        'lblName14
        Me.lblName14.AutoSize = True
        Me.lblName14.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName14.Location = New System.Drawing.Point(0, 70)
        Me.lblName14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName14.Name = "lblName14"
        Me.lblName14.Size = New System.Drawing.Size(45, 17)
        Me.lblName14.TabIndex = 36
        Me.lblName14.Text = "Name"
        Me.lblName14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName14.Visible = False
        'lblName13
        Me.lblName13.AutoSize = True
        Me.lblName13.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName13.Location = New System.Drawing.Point(0, 70)
        Me.lblName13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName13.Name = "lblName13"
        Me.lblName13.Size = New System.Drawing.Size(45, 17)
        Me.lblName13.TabIndex = 35
        Me.lblName13.Text = "Name"
        Me.lblName13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName13.Visible = False
        'lblName12
        Me.lblName12.AutoSize = True
        Me.lblName12.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblName12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName12.Location = New System.Drawing.Point(0, 70)
        Me.lblName12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblName12.Name = "lblName12"
        Me.lblName12.Size = New System.Drawing.Size(45, 17)
        Me.lblName12.TabIndex = 34
        Me.lblName12.Text = "Name"
        Me.lblName12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblName12.Visible = False
        'lblName11
        Me.lblName11.AutoSize = True
    End Sub

End Class

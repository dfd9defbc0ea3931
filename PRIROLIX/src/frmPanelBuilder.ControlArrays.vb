Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These labels are Public, so code outside the assembly can reach them, while the Friend
    ''' controls below are visible only inside the assembly.
    ''' </summary>
    Public WithEvents Label150 As System.Windows.Forms.Label
    Public WithEvents Label149 As System.Windows.Forms.Label
    Public WithEvents Label133 As System.Windows.Forms.Label
    Public WithEvents Label116 As System.Windows.Forms.Label
    Public WithEvents Label152 As System.Windows.Forms.Label
    Public WithEvents Label151 As System.Windows.Forms.Label
    Public WithEvents Label146 As System.Windows.Forms.Label
    Public WithEvents Label117 As System.Windows.Forms.Label

    ''' <summary>
    ''' Fills each group in ascending index order, one array slot per numbered control, with no
    ''' checks. An undersized array throws IndexOutOfRangeException at the first slot beyond its
    ''' bound, and the slots after that point stay unfilled. Calling the method again only
    ''' overwrites the same slots with the current references.
    ''' </summary>
    Private Sub SetControlArray()
        ' Pages needs at least 13 slots, 0 through 12.
        Pages(0) = TabG_0
        Pages(1) = TabG_1
        Pages(2) = TabG_2
        Pages(3) = TabG_3
        Pages(4) = TabG_4
        Pages(5) = TabG_5
        Pages(6) = TabG_6
        Pages(7) = TabG_7
        Pages(8) = TabG_8
        Pages(9) = TabG_9
        Pages(10) = TabG_10
        Pages(11) = TabG_11
        Pages(12) = TabG_12
        ' Tab_Page also uses 13 slots, so index n in Pages and index n in Tab_Page both hold
        ' controls with suffix n.
        Tab_Page(0) = Tab_Page0
        Tab_Page(1) = Tab_Page1
        Tab_Page(2) = Tab_Page2
        Tab_Page(3) = Tab_Page3
        Tab_Page(4) = Tab_Page4
        Tab_Page(5) = Tab_Page5
        Tab_Page(6) = Tab_Page6
        Tab_Page(7) = Tab_Page7
        Tab_Page(8) = Tab_Page8
        Tab_Page(9) = Tab_Page9
        Tab_Page(10) = Tab_Page10
        Tab_Page(11) = Tab_Page11
        Tab_Page(12) = Tab_Page12
        ' Outsidepanel, Insidepanel, outsidePic, lblpanelpartnumber and Ex_MPBaseFrame each take
        ' slots 0 to 4. One index k selects the k-th control of every group, for example k = 2
        ' gives OutsidePanel_2, InsidePanel_2, outsidePic_2, lblPanelOut2 and Ex_BaseFrame_MP_2.
        Outsidepanel(0) = OutsidePanel_0
        Outsidepanel(1) = OutsidePanel_1
        Outsidepanel(2) = OutsidePanel_2
        Outsidepanel(3) = OutsidePanel_3
        Outsidepanel(4) = OutsidePanel_4
        Insidepanel(0) = InsidePanel_0
        Insidepanel(1) = InsidePanel_1
        Insidepanel(2) = InsidePanel_2
        Insidepanel(3) = InsidePanel_3
        Insidepanel(4) = InsidePanel_4
        outsidePic(0) = outsidePic_0
        outsidePic(1) = outsidePic_1
        outsidePic(2) = outsidePic_2
        outsidePic(3) = outsidePic_3
        outsidePic(4) = outsidePic_4
        ' The array name differs from the control names. Slot n holds lblPanelOutn, so search by
        ' lblPanelOut to find the controls.
        lblpanelpartnumber(0) = lblPanelOut0
        lblpanelpartnumber(1) = lblPanelOut1
        lblpanelpartnumber(2) = lblPanelOut2
        lblpanelpartnumber(3) = lblPanelOut3
        lblpanelpartnumber(4) = lblPanelOut4
        Ex_MPBaseFrame(0) = Ex_BaseFrame_MP_0
        Ex_MPBaseFrame(1) = Ex_BaseFrame_MP_1
        Ex_MPBaseFrame(2) = Ex_BaseFrame_MP_2
        Ex_MPBaseFrame(3) = Ex_BaseFrame_MP_3
        Ex_MPBaseFrame(4) = Ex_BaseFrame_MP_4
        ' Ex_AddFrame and lblAddOnNumber use seven slots, 0 through 6, and share the same index,
        ' for example Ex_AddFrame(5) with lblAddOnNumber(5).
        Ex_AddFrame(0) = Ex_AddFrame0
        Ex_AddFrame(1) = Ex_AddFrame1
        Ex_AddFrame(2) = Ex_AddFrame2
        Ex_AddFrame(3) = Ex_AddFrame3
        Ex_AddFrame(4) = Ex_AddFrame4
        Ex_AddFrame(5) = Ex_AddFrame5
        Ex_AddFrame(6) = Ex_AddFrame6
        lblAddOnNumber(0) = lblAddOnNumber0
        lblAddOnNumber(1) = lblAddOnNumber1
        lblAddOnNumber(2) = lblAddOnNumber2
        lblAddOnNumber(3) = lblAddOnNumber3
        lblAddOnNumber(4) = lblAddOnNumber4
        lblAddOnNumber(5) = lblAddOnNumber5
        lblAddOnNumber(6) = lblAddOnNumber6
        ' The fifteen Tstpad controls go into mDeclare.cTile, not into a field of this form, so
        ' code that reads mDeclare.cTile reaches these pads. cTile needs slots 0 through 14.
        mDeclare.cTile(0) = Tstpad0
        mDeclare.cTile(1) = Tstpad1
        mDeclare.cTile(2) = Tstpad2
        mDeclare.cTile(3) = Tstpad3
        mDeclare.cTile(4) = Tstpad4
        mDeclare.cTile(5) = Tstpad5
        mDeclare.cTile(6) = Tstpad6
        mDeclare.cTile(7) = Tstpad7
        mDeclare.cTile(8) = Tstpad8
        mDeclare.cTile(9) = Tstpad9
        mDeclare.cTile(10) = Tstpad10
        mDeclare.cTile(11) = Tstpad11
        mDeclare.cTile(12) = Tstpad12
        mDeclare.cTile(13) = Tstpad13
        mDeclare.cTile(14) = Tstpad14
        ' PanelOptions fills three slots, 0 to 2. pnlLabel fills five, 0 to 4, and slot 0 takes
        ' the pnlLabel0 field declared at the top.
        PanelOptions(0) = paneloptions0
        PanelOptions(1) = PanelOptions1
        PanelOptions(2) = PanelOptions2
        pnlLabel(0) = pnlLabel0
        pnlLabel(1) = pnlLabel1
        pnlLabel(2) = pnlLabel2
        pnlLabel(3) = pnlLabel3
        pnlLabel(4) = pnlLabel4
    End Sub
End Class

Imports System.IO
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Events"

#Region "Form"

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sslAbout.Text = "大航海时代 II 查看器 v" & Application.ProductVersion & " (C) 2006-2009 by sample_dev"

        mKouKai2.sPath = Application.StartupPath & "\"
        mTextCodec.LoadCodePage(mKouKai2.sPath & "koeicht.txt", 936)

        '讀取繁體中文資料
        mKouKai2.LoadSysStr()

        '事件描述
        cboYear.Items.Clear()
        ' The years run from 1501 to 1599, 99 entries in all, so a year maps to index year - 1501.
        ' For example, 1522 becomes index 21.
        For iT As Integer = 1501 To 1599
            cboYear.Items.Add(iT.ToString & "年")
        Next
        cboMonth.Items.Clear()
        ' The months show as "01月" to "12月", so the selected index is the month minus one.
        For iT As Integer = 1 To 12
            cboMonth.Items.Add(String.Format("{0:d2}月", iT))
        Next
        cboDay.Items.Clear()
        ' All 31 days are always listed, whatever month is chosen, so index = day - 1.
        For iT As Integer = 1 To 31
            cboDay.Items.Add(String.Format("{0:d2}日", iT))
        Next
        cboTime.Items.Clear()
        ' Each hour gets three entries, because iI steps 0, 2, 4 and "{1:d}0" turns these into
        ' minutes 00, 20 and 40. That gives 72 entries, and index = hour * 3 + iI / 2. For
        ' example, index 40 is hour 13 with iI 2, shown as "13:20 PM". The hour is never converted
        ' to 12-hour form; only the suffix changes at 12.
        For iT As Integer = 0 To 23
            For iI As Integer = 0 To 4 Step 2
                If iT < 12 Then
                    cboTime.Items.Add(String.Format("{0:d2}:{1:d}0 AM", iT, iI))
                Else
                    cboTime.Items.Add(String.Format("{0:d2}:{1:d}0 PM", iT, iI))
                End If
            Next
        Next
        ' One row is made per country string, sSystem &H55 to &H5B (seven rows). The second column
        ' is left blank here so that later code can set SubItems(1) by row index without adding
        ' items.
        lvRoleLeadFeat.Columns.Clear()
        lvRoleLeadFeat.Columns.Add("國家", 70, HorizontalAlignment.Left)
        lvRoleLeadFeat.Columns.Add("貢獻", 40, HorizontalAlignment.Right)
        lvRoleLeadFeat.Items.Clear()
        For iT1 As Integer = &H55 To &H5B
            Dim lvT As New ListViewItem
            lvT.Text = mKouKai2.sSystem(iT1)
            lvT.SubItems.Add("")
            lvRoleLeadFeat.Items.Add(lvT)
        Next

        '建立爵位列表
        cboPeerage.Items.Clear()
        ' Index 0 repeats sPeerage(9), and the whole table follows it. So sPeerage(n) sits at
        ' index n + 1, and entry 9 appears twice, at index 0 and at index 10.
        cboPeerage.Items.Add(mKouKai2.sPeerage(&H9))
        For iT As Integer = 0 To mKouKai2.sPeerage.Length - 1
            cboPeerage.Items.Add(mKouKai2.sPeerage(iT))
        Next

        '人材
        lblAttr0.Text = mKouKai2.sSystem(&H61)
        ' The seven attribute labels take consecutive sSystem entries &H61 to &H67. The five skill
        ' names at &H5C to &H60 come just before them.
        lblAttr1.Text = mKouKai2.sSystem(&H62)
        lblAttr2.Text = mKouKai2.sSystem(&H63)
        lblAttr3.Text = mKouKai2.sSystem(&H64)
        lblAttr4.Text = mKouKai2.sSystem(&H65)
        lblAttr5.Text = mKouKai2.sSystem(&H66)
        lblAttr6.Text = mKouKai2.sSystem(&H67)

        cboSailorFleet.Items.Clear()
        ' The blank first item shifts every fleet up by one, so GetFleetName(iT) sits at index iT
        ' + 1. With 70 fleets there are 71 items.
        cboSailorFleet.Items.Add("")
        For iT As Integer = 0 To cSaveSlot.nFleetCount - 1
            cboSailorFleet.Items.Add(mKouKai2.GetFleetName(iT))
        Next
        chkSkill0.Text = mKouKai2.sSystem(&H5C)
        chkSkill1.Text = mKouKai2.sSystem(&H5D)
        chkSkill2.Text = mKouKai2.sSystem(&H5E)
        chkSkill3.Text = mKouKai2.sSystem(&H5F)
        chkSkill4.Text = mKouKai2.sSystem(&H60)

        cboJob.Items.Clear()
        ' Seven job names come from sSystem &H4E to &H54, which ends just before the country names
        ' start at &H55.
        For iT As Integer = &H4E To &H54
            cboJob.Items.Add(mKouKai2.sSystem(iT))
        Next

        cboSailorCoun.Items.Clear()
        cboGirlCoun.Items.Clear()
        lstCoun.Items.Clear()
        ' The same seven country strings fill three controls in the same order, so one index means
        ' the same country in each.
        For iT As Integer = &H55 To &H5B
            cboSailorCoun.Items.Add(mKouKai2.sSystem(iT))
            cboGirlCoun.Items.Add(mKouKai2.sSystem(iT))
            lstCoun.Items.Add(mKouKai2.sSystem(iT))
        Next

        ' There are 16 fixed entries in four blocks of four: clothing, jewelry, sincerity and all.
        ' The label shown is therefore chosen by index \ 4. For example, index 9 falls in the
        ' third block and shows 誠意.
        cboFavor.Items.Clear()
        cboFavor.Items.Add("服飾")
        cboFavor.Items.Add("服飾")
        cboFavor.Items.Add("服飾")
        cboFavor.Items.Add("服飾")
        cboFavor.Items.Add("珠寶")
        cboFavor.Items.Add("珠寶")
        cboFavor.Items.Add("珠寶")
        cboFavor.Items.Add("珠寶")
        cboFavor.Items.Add("誠意")
        cboFavor.Items.Add("誠意")
        cboFavor.Items.Add("誠意")
        cboFavor.Items.Add("誠意")
        cboFavor.Items.Add("全部")
        cboFavor.Items.Add("全部")
        cboFavor.Items.Add("全部")
        cboFavor.Items.Add("全部")

        '船
        cboShipFleetOdr.Items.Clear()
        ' The ten fleet order names come from sSystem &H68 to &H71.
        For iT As Integer = &H68 To &H71
            cboShipFleetOdr.Items.Add(mKouKai2.sSystem(iT))
        Next
        cboShipFleetGunType.Items.Clear()
        cboShipBkupGunType.Items.Clear()
        ' Both gun-type lists get the same eight strings, &H46 to &H4D, in the same order, so a
        ' fleet ship and a backup ship use the same index.
        For iT As Integer = &H46 To &H4D
            cboShipFleetGunType.Items.Add(mKouKai2.sSystem(iT))
            cboShipBkupGunType.Items.Add(mKouKai2.sSystem(iT))
        Next

        '外交
        lvPortBizSupp.Columns.Clear()
        lvPortBizSupp.Columns.Add("國家", 70, HorizontalAlignment.Left)
        lvPortBizSupp.Columns.Add("支持", 40, HorizontalAlignment.Right)
        lvPortBizSupp.Items.Clear()
        ' This list stops at &H5A, so it has six rows, one fewer than the other country lists,
        ' which run to &H5B.
        For iT1 As Integer = &H55 To &H5A
            Dim oT As New ListViewItem
            oT.Text = mKouKai2.sSystem(iT1)
            oT.SubItems.Add("")
            lvPortBizSupp.Items.Add(oT)
        Next
        '酒
        cboPortBizDrink.Items.Clear()
        ' Fourteen drink names come from sSystem &H38 to &H45.
        For iT As Integer = &H38 To &H45
            cboPortBizDrink.Items.Add(mKouKai2.sSystem(iT))
        Next
        '商店
        lvPortBizShop.Columns.Clear()
        lvPortBizShop.Columns.Add("", 20, HorizontalAlignment.Left)
        lvPortBizShop.Columns.Add("商品", 130, HorizontalAlignment.Left)
        ' Four rows are added, labelled 1 to 4 by the implicit conversion of iT + 1 to text. The
        ' goods column is blank. The Items collection is not cleared first, unlike the other
        ' lists.
        For iT As Integer = 0 To 3
            Dim lvT As New ListViewItem
            lvT.Text = iT + 1
            lvT.SubItems.Add("")
            lvPortBizShop.Items.Add(lvT)
        Next
        ' The fourth shop row is then relabelled "*", so the visible labels are 1, 2, 3 and *.
        lvPortBizShop.Items(3).Text = "*"
        '商業風格
        cboPortBizBizStyle.Items.Clear()
        ' These 13 business-style names come from the sMsg table, entries &H181 to &H18D, not from
        ' sSystem like the other lists.
        For iT As Integer = &H181 To &H18D
            cboPortBizBizStyle.Items.Add(mKouKai2.sMsg(iT))
        Next
        '文化
        cboPortBizIndStyle.Items.Clear()
        ' Eleven fixed culture labels are added in a fixed order, so the selected index is the
        ' culture's position in this sequence.
        cboPortBizIndStyle.Items.Add("伊比利")
        cboPortBizIndStyle.Items.Add("英國")
        cboPortBizIndStyle.Items.Add("荷蘭")
        cboPortBizIndStyle.Items.Add("北歐")
        cboPortBizIndStyle.Items.Add("地中海")
        cboPortBizIndStyle.Items.Add("伊斯蘭")
        cboPortBizIndStyle.Items.Add("中東印度東南亞")
        cboPortBizIndStyle.Items.Add("非洲")
        cboPortBizIndStyle.Items.Add("中國")
        cboPortBizIndStyle.Items.Add("日本")
        cboPortBizIndStyle.Items.Add("亞美利加")

        '業務特產
        cboPortBizSLPId.Items.Clear()
        ' The blank first item puts sSystem(n) at index n + 1, for n from 0 to &H2D (46 names).
        cboPortBizSLPId.Items.Add("")
        For iT As Integer = 0 To &H2D
            cboPortBizSLPId.Items.Add(mKouKai2.sSystem(iT))
        Next
        '商品類別價格
        lvPortBizGoodsCatePrice.Columns.Clear()
        lvPortBizGoodsCatePrice.Columns.Add("類別", 60, HorizontalAlignment.Left)
        lvPortBizGoodsCatePrice.Columns.Add("價格", 40, HorizontalAlignment.Right)
        lvPortBizGoodsCatePrice.Items.Clear()
        ' The ten goods-category rows come from sSystem &H2E to &H37, which continues straight on
        ' from the range ending at &H2D above. The price column starts empty.
        For iT1 As Integer = &H2E To &H37
            Dim oT As New ListViewItem
            oT.Text = mKouKai2.sSystem(iT1)
            oT.SubItems.Add("")
            lvPortBizGoodsCatePrice.Items.Add(oT)
        Next

        '船廠
        lvShipYard.Columns.Clear()
        lvShipYard.Columns.Add("舊船", 100, HorizontalAlignment.Left)
        lvShipYard.Items.Clear()
        ' Five empty rows are made for the shipyard list, to be filled later by row index.
        For iT As Integer = 0 To cShipyard.nShipCount - 1
            Dim lvT As New ListViewItem
            lvT.Text = ""
            lvShipYard.Items.Add(lvT)
        Next

        '調查
        lstFinding.Items.Clear()
        ' There is one entry per oColony element, in array order, so a list index is also an
        ' oColony index.
        For iT As Integer = 0 To mKouKai2.oColony.Length - 1
            lstFinding.Items.Add(mKouKai2.oColony(iT).sName)
        Next
        cboFindingType.Items.Clear()
        ' Eight finding types come from sSystem &H83 to &H8A.
        For iT As Integer = &H83 To &H8A
            cboFindingType.Items.Add(mKouKai2.sSystem(iT))
        Next

        '所持物品
        cboItemTypeCate.Items.Clear()
        ' Fourteen item categories come from sSystem &H8B to &H98.
        For iT As Integer = &H8B To &H98
            cboItemTypeCate.Items.Add(mKouKai2.sSystem(iT))
        Next
        lvItemHold.Columns.Clear()
        lvItemHold.Columns.Add("隨身物", 88, HorizontalAlignment.Left)
        lvItemHold.Items.Clear()
        ' The held-item list gets 20 empty rows, to be filled later by row index.
        For iT As Integer = 0 To cSaveSlot.nItemHoldCount - 1
            Dim lvT As New ListViewItem
            lvT.Text = ""
            lvItemHold.Items.Add(lvT)
        Next

        '關係外交
        lvCounInfo.Columns.Clear()
        lvCounInfo.Columns.Add("國家", 70, HorizontalAlignment.Left)
        lvCounInfo.Columns.Add("關係", 40, HorizontalAlignment.Right)
        lvCounInfo.Columns.Add("外交", 40, HorizontalAlignment.Right)
        lvCounInfo.Columns.Add("未知", 40, HorizontalAlignment.Right)
        lvCounInfo.Items.Clear()
        ' There are seven country rows, each with three blank subitems, one for each of the
        ' relation, diplomacy and unknown columns.
        For iT1 As Integer = &H55 To &H5B
            Dim oT As New ListViewItem
            oT.Text = mKouKai2.sSystem(iT1)
            oT.SubItems.Add("")
            oT.SubItems.Add("")
            oT.SubItems.Add("")
            lvCounInfo.Items.Add(oT)
        Next

        ' LoadData runs last, so the slot menu and LoadSlot run only after every list above
        ' exists. If koukai2.dat is missing, the FileStream exception passes out of this Load
        ' handler.
        LoadData()

    End Sub

    Private Sub mnuBIG5CP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBIG5CP.Click
        ' The dialog is shown modally, so the main form waits until it closes.
        frmBIG5CP.ShowDialog()
    End Sub

    Private Sub mnuTransit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTransit.Click
        frmTransit.ShowDialog()
    End Sub

    Private Sub mnuFileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileOpen.Click
        ' The whole data file is read again and every slot is rebuilt, then the menu labels and
        ' LoadSlot are refreshed.
        LoadData()
    End Sub

    ''' <summary>
    ''' The file is read in a fixed layout: first the header of every slot, then one byte stored in
    ''' nRev, then the detail of every slot in the same slot order. Both loops must keep this order,
    ''' or each read would start at the wrong position.
    ''' </summary>
    Protected Sub LoadData()
        Dim FS As FileStream
        Dim BR As BinaryReader

        ' The file is opened read-only with FileShare.Read, so other readers can open it at the
        ' same time. Its path is sPath, which ends with a backslash, followed by the file name.
        FS = New FileStream(mKouKai2.sPath & "koukai2.dat", _
            FileMode.Open, FileAccess.Read, FileShare.Read)
        BR = New BinaryReader(FS)
        Try
            For iT As Integer = 0 To mKouKai2.oSaveSlot.Length - 1
                ' Every slot gets a new cSaveSlot, so no data from an earlier load carries over into
                ' this one.
                mKouKai2.oSaveSlot(iT) = New cSaveSlot
                mKouKai2.oSaveSlot(iT).ReadHeader(BR)
            Next

            ' This single byte lies between the last slot header and the first slot detail.
            mKouKai2.nRev = BR.ReadByte
            For iT As Integer = 0 To mKouKai2.oSaveSlot.Length - 1
                mKouKai2.oSaveSlot(iT).ReadDetail(BR)
            Next

        Finally
            BR.Close()
            FS.Close()
        End Try

        ' Each menu item shows the slot number plus one with two digits, followed by the slot's
        ' Label. For example, slot &H9 shows as "[10] ". Ten menu items are set, so oSaveSlot must
        ' hold at least ten slots.
        mnuSlot0.Text = String.Format("[{0:d2}] ", _
            &H0 + 1) & mKouKai2.oSaveSlot(&H0).Label
        mnuSlot1.Text = String.Format("[{0:d2}] ", _
            &H1 + 1) & mKouKai2.oSaveSlot(&H1).Label
        mnuSlot2.Text = String.Format("[{0:d2}] ", _
            &H2 + 1) & mKouKai2.oSaveSlot(&H2).Label
        mnuSlot3.Text = String.Format("[{0:d2}] ", _
            &H3 + 1) & mKouKai2.oSaveSlot(&H3).Label
        mnuSlot4.Text = String.Format("[{0:d2}] ", _
            &H4 + 1) & mKouKai2.oSaveSlot(&H4).Label
        mnuSlot5.Text = String.Format("[{0:d2}] ", _
            &H5 + 1) & mKouKai2.oSaveSlot(&H5).Label
        mnuSlot6.Text = String.Format("[{0:d2}] ", _
            &H6 + 1) & mKouKai2.oSaveSlot(&H6).Label
        mnuSlot7.Text = String.Format("[{0:d2}] ", _
            &H7 + 1) & mKouKai2.oSaveSlot(&H7).Label
        mnuSlot8.Text = String.Format("[{0:d2}] ", _
            &H8 + 1) & mKouKai2.oSaveSlot(&H8).Label
        mnuSlot9.Text = String.Format("[{0:d2}] ", _
            &H9 + 1) & mKouKai2.oSaveSlot(&H9).Label

        ' LoadSlot is called only after all slots are read and the menu is labelled.
        LoadSlot()

    End Sub

#End Region

#Region "Menu"

#End Region

#End Region

End Class

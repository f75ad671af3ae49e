''' <summary>
''' Builds a navigation tree whose nodes open the application's tool windows, with node captions
''' looked up through GetStr using the language offset. The constructor groups the nodes into arrays
''' and makes treeNodeDriver3 a parent over the parameter and inspection nodes. On load the tree is
''' rebuilt from the individual node fields, and the parent group is added only for super users. A
''' mouse-up on a node is matched to a node field by caption text, which decides which form to show.
''' The button forwards axis switching to FrmParent.
''' </summary>
Public Class FormListTree
    ''' <summary>
    ''' Unlike most captions, this one and the inspection node's are fixed text that does not change
    ''' with Lang_Offset.
    ''' </summary>
    Private treeNodeChangeDriver As TreeNode = New TreeNode("接続軸の切替")
    ''' <summary>
    ''' Field initializers run before the constructor body, so every caption is fixed once per
    ''' instance from the Lang_Offset value current at construction.
    ''' </summary>
    Private treeNodeTuning As TreeNode = New TreeNode(GetStr("GainStr", 0 + Lang_Offset))
    Private treeNodeTrqRsch As TreeNode = New TreeNode(GetStr("TRStr", 0 + Lang_Offset))
    Private treeNodeTestRun As TreeNode = New TreeNode(GetStr("ComStr", 0 + Lang_Offset))
    Private treeNodeParam As TreeNode = New TreeNode(GetStr("PrmStr", 0 + Lang_Offset))
    Private treeNodePntTbl As TreeNode = New TreeNode(GetStr("PntStr", 0 + Lang_Offset))
    Private treeNodeNumMon As TreeNode = New TreeNode(GetStr("monstr", 0 + Lang_Offset))
    Private treeNodeWaveMon As TreeNode = New TreeNode(GetStr("HMonStr", 0 + Lang_Offset))
    Private treeNodeAlarm As TreeNode = New TreeNode(GetStr("almstr", 0 + Lang_Offset))
    Private treeNodeDrName As TreeNode = New TreeNode(GetStr("DrNameStr", 0 + Lang_Offset))
    Private treeNodeDataCollect As TreeNode = New TreeNode(GetStr("DtCorrectStr", 0 + Lang_Offset))
    Private treeNodePrmSys As TreeNode = New TreeNode(GetStr("SprmStr", 0 + Lang_Offset))
    Private treeNodePrmMotor As TreeNode = New TreeNode(GetStr("MprmStr", 0 + Lang_Offset))
    Private treeNodePrmHosei As TreeNode = New TreeNode(GetStr("CprmStr", 0 + Lang_Offset))
    Private treeNodeDrType As TreeNode = New TreeNode(GetStr("DrModelStr", 0 + Lang_Offset))
    Private treeNodeInspect As TreeNode = New TreeNode("ドライバ検査")
    Private treeNodeForms1 As TreeNode()
    Private treeNodeForms2 As TreeNode()
    Private treeNodeForms3 As TreeNode()
    Friend treeNodeDriver3 As TreeNode

    Public Sub New()

        Me.treeNodeForms1 = New TreeNode() {Me.treeNodeChangeDriver}
        Me.treeNodeForms2 = New TreeNode() {Me.treeNodeTuning, _
                                            Me.treeNodeTestRun, _
                                            Me.treeNodeParam, _
                                            Me.treeNodePntTbl, _
                                            Me.treeNodeNumMon, _
                                            Me.treeNodeWaveMon, _
                                            Me.treeNodeAlarm, _
            Me.treeNodeDrName, _
            Me.treeNodeDataCollect}
        Me.treeNodeForms3 = New TreeNode() {Me.treeNodePrmSys, _
                                            Me.treeNodePrmMotor, _
                                            Me.treeNodePrmHosei, _
                                            Me.treeNodeDrType, _
        Me.treeNodeInspect}

        ' The five nodes in treeNodeForms3 become children of this node, so they reach the tree
        ' only through it.
        Me.treeNodeDriver3 = New TreeNode(GetStr("MdiMenu", 2002 + Lang_Offset), Me.treeNodeForms3)

        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()
    End Sub
    Friend Enum Form_index1 As Short
        ChangeDriver = 0
    End Enum
    Friend Enum Form_index2 As Short
        Tuning = 0
        TrqRsch = 1
        TestRun = 2
        Param = 3
        PntTbl = 4
        NumMon = 5
        WaveMon = 6
        Alarm = 7
        DrName = 8
        DataCollect = 9
    End Enum

    ''' <summary>
    ''' Values follow the order of treeNodeForms3, from PrmSys at 0 to InspectForm at 4.
    ''' </summary>
    Friend Enum Form_index3 As Short
        PrmSys = 0
        PrmMotor = 1
        PrmHosei = 2
        DrType = 3
        InspectForm = 4
    End Enum


    Private Sub FormListTree_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BtnAxisChange.Text = GetStr("MdiMenu", 2000 + Lang_Offset)

        ' Clearing first lets a repeated load re-add the same node instances, since a TreeNode
        ' cannot sit in a collection while it still belongs to another.
        TreeFormList.Nodes.Clear()

        TreeFormList.Nodes.Add(treeNodeTuning)
        TreeFormList.Nodes.Add(treeNodeTrqRsch)
        TreeFormList.Nodes.Add(treeNodeTestRun)
        TreeFormList.Nodes.Add(treeNodeParam)
        TreeFormList.Nodes.Add(treeNodePntTbl)
        TreeFormList.Nodes.Add(treeNodeNumMon)
        TreeFormList.Nodes.Add(treeNodeWaveMon)
        TreeFormList.Nodes.Add(treeNodeAlarm)
        TreeFormList.Nodes.Add(treeNodeDrName)
        TreeFormList.Nodes.Add(treeNodeDataCollect)

        ' The parameter and inspection group is reachable only when FlgSuperUser is set at load
        ' time.
        If FlgSuperUser = True Then
            TreeFormList.Nodes.Add(Me.treeNodeDriver3)
        End If

        ' Expanding the tree makes the children of treeNodeDriver3 visible without an extra click.
        TreeFormList.ExpandAll()
    End Sub

    Private Sub TreeFormList_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeFormList.MouseUp
        ' HitTest returns a Nothing node when the pointer is over empty tree space, so such clicks
        ' skip the dispatch. The handler reacts to a release of any mouse button, and it opens a
        ' form again even when that node is already selected.
        Dim info As TreeViewHitTestInfo = TreeFormList.HitTest(e.Location)
        If info.Node IsNot Nothing Then
            Dim str As String = info.Node.Text
            ' Dispatch compares caption text, so the first matching Case wins if two captions
            ' resolve to the same string. A click on the treeNodeDriver3 parent opens nothing
            ' unless its caption equals one of the listed captions.
            Select Case str
                Case treeNodeTuning.Text
                    ' FrmResonance is hidden before the gain window is shown.
                    FrmResonance.Hide()
                    FrmGain.Show()
                    FrmGain.Activate()
                Case treeNodeTrqRsch.Text
                    FrmTrqRsch.Show()
                    FrmTrqRsch.Activate()
                Case treeNodeTestRun.Text
                    FrmCommand.Show()

                    FrmCommand.Activate()

                    ' Setting Normal restores the window if it was minimized, so Show and Activate
                    ' alone would leave it out of view.
                    FrmCommand.WindowState = FormWindowState.Normal
                Case treeNodeParam.Text
                    FrmUprm.Show()

                    FrmUprm.Activate()

                    FrmUprm.WindowState = FormWindowState.Normal
                Case treeNodePntTbl.Text
                    FrmPtbl.Show()

                    FrmPtbl.Activate()

                    FrmPtbl.WindowState = FormWindowState.Normal
                Case treeNodeNumMon.Text
                    FrmMon2.Show()

                    FrmMon2.Activate()

                    FrmMon2.WindowState = FormWindowState.Normal
                Case treeNodeWaveMon.Text
                    FrmHMon.Show()

                    FrmHMon.Activate()

                    FrmHMon.WindowState = FormWindowState.Normal
                Case treeNodeAlarm.Text
                    FrmAlarm.Show()

                    FrmAlarm.Activate()

                    FrmAlarm.WindowState = FormWindowState.Normal
                Case treeNodeDrName.Text
                    FrmParent.MenuChangeDrName()

                Case treeNodeDataCollect.Text
                    ' Data collection opens modally, so this handler waits until that dialog
                    ' closes. Driver type selection below works the same way.
                    FrmDataCollect.ShowDialog()

                Case treeNodePrmSys.Text
                    FrmSprm.Show()

                    FrmSprm.Activate()

                    FrmSprm.WindowState = FormWindowState.Normal
                Case treeNodePrmMotor.Text
                    FrmMprm.Show()

                    FrmMprm.Activate()

                    FrmMprm.WindowState = FormWindowState.Normal
                Case treeNodePrmHosei.Text
                    FrmHosei.Show()

                    FrmHosei.Activate()

                    FrmHosei.WindowState = FormWindowState.Normal
                Case treeNodeDrType.Text
                    FrmDrType.ShowDialog()
                Case treeNodeInspect.Text
                    FrmInspect.Show()

                    FrmInspect.Activate()

                    FrmInspect.WindowState = FormWindowState.Normal

            End Select
        End If
        ' The tree is shown again after every click, whether or not a node was hit.
        TreeFormList.Show()
    End Sub

    Private Sub BtnAxisChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAxisChange.Click
        ' The switch itself happens in FrmParent. This form only supplies the button, whose
        ' caption is set on load.
        FrmParent.MenuChangeDriver()
    End Sub
End Class

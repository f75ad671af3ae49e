Imports System
Imports Microsoft.Win32
''' <summary>
''' Switches a super-user mode on or off by storing the flag, passing it to several forms and adding
''' or removing a driver node in the form list tree; a helper picks one of two colors from a flag.
''' </summary>
Module grob_debug

    Friend SuperStart As Boolean
    ''' <summary>
    ''' Updated by SuperUser before any form is told of the change.
    ''' </summary>
    Friend FlgSuperUser As Boolean


    Friend Sub SuperUser(ByRef OnOff As Boolean)
        FlgSuperUser = OnOff

        Call FrmParent.SuperMDI(OnOff)
        Call FrmMon2.SuperUser(OnOff)
        Call FrmMainPanel.SuperUser(OnOff)
        Call FrmUprm.SuperUser(OnOff)
        Call FrmCommand.SuperUser(OnOff)
        Call FrmHMon.SuperUser(OnOff)

        If (OnOff) Then
            ' A TreeNode already in a tree cannot be added again, so call with True only while
            ' treeNodeDriver3 is removed.
            FrmListTree.TreeFormList.Nodes.Add(FrmListTree.treeNodeDriver3)
        Else
            ' Detaching the node lets a later True call add it back.
            FrmListTree.treeNodeDriver3.Remove()
        End If
        ' Re-expands the tree after the node change so all nodes stay visible.
        FrmListTree.TreeFormList.ExpandAll()
    End Sub
    'デバッグモードにより、カラー取得
    Friend Function GetDebugColor(ByRef OnOff As Boolean, ByVal ColorDebug As Color, ByVal ColorNormal As Color) As Color
        Select Case OnOff
            Case True
                Return ColorDebug
            Case Else
                Return ColorNormal
        End Select
    End Function

End Module

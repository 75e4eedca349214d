' Holds a copy of the lazily loading directory TreeView, nested inside ExplorerTree so it is a
' separate type reached as ExplorerTree.ExpTree. The ShowTree overloads add root nodes for drives
' or a path and fill their first level via FillTreeNode. Each added subdirectory gets an empty
' placeholder child. OnBeforeExpand swaps that placeholder for the real subdirectories the first
' time the node opens, and after that first load the node is not read again.
Imports System.Windows.Forms
Imports System.IO

Namespace weldetra
Public Class ExplorerTree

    Public Class ExpTree
        Inherits TreeView

        '设置默认属性
        Public Sub New()
            Me.Sort()			 '排序树
            Me.HotTracking = True '设置鼠标热点跟踪
            Me.HideSelection = False  '控件失去焦点时显示选定节点

        End Sub

#Region "显示树"
        '显示本计算机的所有驱动器
        Public Sub ShowTree()
            '获取所有的驱动器
            Dim aDrives() As DriveInfo = DriveInfo.GetDrives

            Dim aDrive As DriveInfo
            '循环遍历所有的驱动器
            For Each aDrive In aDrives
                '添加驱动器到树
                ShowTree(aDrive.Name)
            Next
        End Sub

        '显示指定路径的文件系统
        Public Sub ShowTree(ByVal Path As String)
            Dim aNode As New TreeNode(Path)

            Me.Nodes.Add(aNode) '添加一个节点到TreeView

            '填充节点
            FillTreeNode(aNode)
        End Sub

        '显示指定驱动器类型的驱动器的文件系统
        Public Sub ShowTree(ByVal DriveType As DriveType)
            Dim aDrives() As DriveInfo = DriveInfo.GetDrives
            Dim aDrive As DriveInfo
            For Each aDrive In aDrives
                '如果驱动器的类型与参数相符，则
                If aDrive.DriveType = DriveType Then
                    '添加此驱动器为一个节点
                    ShowTree(aDrive.Name)
                End If
            Next
        End Sub
#End Region

        '填充树节点:将目录添加为节点
        Private Sub FillTreeNode(ByVal dNode As TreeNode)
            Try

                '获取dNode的所有目录
                Dim dir As New DirectoryInfo(dNode.FullPath)
                ' GetDirectories reads a single level, so each fill costs only the node's direct
                ' subfolders.
                Dim dirs() As DirectoryInfo = dir.GetDirectories

                Dim d As DirectoryInfo
                '遍历所有的目录，添加为节点
                For Each d In dirs
                    '添加节点
                    Dim NewNode As New TreeNode(d.Name)
                    dNode.Nodes.Add(NewNode)
                    ' This blank text is the marker OnBeforeExpand tests for, and a real directory
                    ' name is never empty, so the two cannot be confused.
                    NewNode.Nodes.Add("")   '加一个空的子节点，用于显示展开标记

                Next
            Catch
            End Try
        End Sub

        '重写父类的方法
        Protected Overrides Sub OnBeforeExpand(ByVal e As System.Windows.Forms.TreeViewCancelEventArgs)
            '获取事件参数中包含的节点
            Dim aNode As TreeNode = e.Node

            If aNode.Nodes(0).Text = "" Then
                '开始刷新
                Me.BeginUpdate()

                '清除节点
                aNode.Nodes.Clear()

                '重新填充节点
                FillTreeNode(aNode)

                '结束刷新
                Me.EndUpdate()
            End If
            ' The base call raises BeforeExpand after the children are loaded, so event handlers
            ' see the filled node.
            MyBase.OnBeforeExpand(e)

        End Sub

    End Class


End Class
End Namespace

' Supplies the SEOInformer page of the Tools Options dialog. On creation it builds a tree of
' recommendations grouped into 16 categories, and selecting a leaf shows the boolean, integer or
' single editor bound to that element. Editor DataChanged events set a dirty flag, and OnOK saves
' the shared settings only when that flag is set and Activation.IsActived is true. Folder nodes
' carry no Tag, and the handlers use that null Tag to tell folders from leaves.
Imports EnvDTE
''' <summary>
'''   the user control that we embed into the Tools | Options | SEOInformer push-in
''' </summary>
Public Class OptionsPage
    Implements IDTToolsOptionsPage

    ''' <summary>
    ''' The values are ImageList1 indexes, so they must match the order in which Initialize adds the
    ''' three images.
    ''' </summary>
    Private Enum images
        folder = 0
        folderOpen
        leaf
    End Enum

    ''' <summary>
    ''' Any editor's DataChanged sets this flag, and only OnAfterCreated clears it; it gates saving
    ''' in OnOK.
    ''' </summary>
    Private _datachanged As Boolean

    Public Sub GetProperties(ByRef PropertiesObject As Object) Implements EnvDTE.IDTToolsOptionsPage.GetProperties
        ' Hands the shared settings object to the host as this page's properties object.
        PropertiesObject = Globals.SEOInformerSettings()
    End Sub

    Public Sub OnAfterCreated(ByVal DTEObject As EnvDTE.DTE) Implements EnvDTE.IDTToolsOptionsPage.OnAfterCreated
        Initialize()
        _datachanged = False
    End Sub

    Public Sub OnCancel() Implements EnvDTE.IDTToolsOptionsPage.OnCancel
    End Sub

    Public Sub OnHelp() Implements EnvDTE.IDTToolsOptionsPage.OnHelp
    End Sub

    Public Sub OnOK() Implements EnvDTE.IDTToolsOptionsPage.OnOK
        ' Both conditions are needed, so unchanged pages and inactive installs leave the settings
        ' file untouched here.
        If (_datachanged AndAlso Activation.IsActived) Then Save()
    End Sub

    Private Sub SetNodeImages(ByVal node As TreeNode)
        If IsNothing(node.Tag) Then
            node.ImageIndex = images.folder
            node.SelectedImageIndex = images.folder
        Else
            node.ImageIndex = images.leaf
            node.SelectedImageIndex = images.leaf
        End If
    End Sub

    ''' <summary>
    ''' Must run only once, because it appends images and nodes without clearing earlier ones.
    ''' </summary>
    Private Sub Initialize()
        ImageList1.Images.Add(My.Resources.options_Folder)
        ImageList1.Images.Add(My.Resources.options_FolderOpen)
        ImageList1.Images.Add(My.Resources.options_aspxPage)

        For Each c As Control In pnlRecommendation.Controls
            c.Dock = DockStyle.Fill
        Next

        Dim root As TreeNode = TreeView1.Nodes.Add("Recommendations")
        SetNodeImages(root)
        Dim elements As New SelvaZa.SEOInformer.SEOElements
        ' The 0..15 range assumes CategoryNames has at least 16 entries and that FindForCategory
        ' accepts those indexes.
        For i As Integer = 0 To 15
            Dim branch As TreeNode = root.Nodes.Add(Constants.CategoryNames()(i))
            SetNodeImages(branch)
            Dim props As List(Of SelvaZa.SEOInformer.SEOElement) = elements.FindForCategory(i)
            For Each p As SelvaZa.SEOInformer.SEOElement In props
                ' Each element is pinned to the "default" expert and engine, which the editors
                ' then use to find its XML recommendation node.
                p.Expert = "default"
                p.Engine = "default"
                Dim leaf As TreeNode = branch.Nodes.Add(p.Prompt)
                leaf.Tag = p
                SetNodeImages(leaf)
            Next
        Next

        TreeView1.Nodes(0).Expand()
        ' Selecting the untagged root fires AfterSelect, which hides all three editors and clears
        ' the description.
        TreeView1.SelectedNode = TreeView1.Nodes(0)
        BooleanSettingControl1.Enabled = Activation.IsActived
        IntegerSettingControl1.Enabled = Activation.IsActived
        SingleSettingControl1.Enabled = Activation.IsActived
    End Sub

    Private Sub Save()
        Globals.SEOInformerSettings.Save()
        Globals.UnloadSettings()
    End Sub

    Private Sub TreeView1_AfterCollapse(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterCollapse
        If IsNothing(e.Node.Tag) Then
            e.Node.SelectedImageIndex = images.folder
            e.Node.ImageIndex = images.folder
        End If
    End Sub

    Private Sub TreeView1_AfterExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterExpand
        If IsNothing(e.Node.Tag) Then
            e.Node.SelectedImageIndex = images.folderOpen
            e.Node.ImageIndex = images.folderOpen
        End If
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        Dim editControl As Control = Nothing
        Dim help As String = String.Empty

        If Not IsNothing(TreeView1.SelectedNode) Then
            If Not IsNothing(TreeView1.SelectedNode.Tag()) Then
                Dim p As SEOElement = CType(TreeView1.SelectedNode.Tag(), SEOElement)
                If Not IsNothing(p) Then
                    help = p.HelpDescription
                End If
                ' Any property type other than bool or int falls through to the single-value
                ' editor.
                If p.PropertyType = SEOInformer.PagePropertyType.bool Then
                    editControl = BooleanSettingControl1
                    CType(editControl, BooleanSettingControl).PageProp = p
                ElseIf p.PropertyType = SEOInformer.PagePropertyType.int Then
                    editControl = IntegerSettingControl1
                    CType(editControl, IntegerSettingControl).PageProp = p
                Else
                    editControl = SingleSettingControl1
                    CType(editControl, SingleSettingControl).PageProp = p
                End If
            End If
        End If

        ' A leaf shows exactly one editor; for a folder editControl stays Nothing, so all three
        ' are hidden.
        BooleanSettingControl1.Visible = (editControl Is BooleanSettingControl1)
        IntegerSettingControl1.Visible = (editControl Is IntegerSettingControl1)
        SingleSettingControl1.Visible = (editControl Is SingleSettingControl1)

        lblDescription.Text = help
    End Sub

    Private Sub SettingsEditControl_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BooleanSettingControl1.DataChanged, SingleSettingControl1.DataChanged, IntegerSettingControl1.DataChanged
        _datachanged = True
    End Sub

End Class

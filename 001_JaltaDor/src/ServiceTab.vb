Public Class ServiceTab
  ''' <summary>
  ''' Page returned by GetTab; the constructor builds it and fills it with the output, hide, sort
  ''' and tree controls.
  ''' </summary>
  Private ServiceTabPage As TabPage
  ''' <summary>
  ''' Set by the first GetTab call, so report and group buttons are laid out only once; buttons
  ''' added after that call are stored but never placed.
  ''' </summary>
  Private tabCreated As Boolean = False
  Private WithEvents ServiceTree As TreeView
  Public HidePanel As Panel
  Public WithEvents HideButton As Button
  Public OutputPanel As Panel
  Private ReportBtnGroup As GroupBox
  ''' <summary>
  ''' Held here until GetTab parents and positions them inside the Reports group box.
  ''' </summary>
  Private _ReportButtons As Collections.ObjectModel.Collection(Of Button) = New Collections.ObjectModel.Collection(Of Button)
  Private _GroupButtons As Collections.ObjectModel.Collection(Of RadioButton) = New Collections.ObjectModel.Collection(Of RadioButton)
  Private tree_ImageList As ImageList
  Public SortPanel As Panel
  Public treeToolTip As System.Windows.Forms.ToolTip = New System.Windows.Forms.ToolTip()
  ''' <summary>
  ''' Shared registry of every tree built since the last Reset, searched by name in getSelectedNode
  ''' and colapseTree.
  ''' </summary>
  Public Shared Trees As Collections.ObjectModel.Collection(Of TreeView) = New Collections.ObjectModel.Collection(Of TreeView)
  ''' <summary>
  ''' Read once, when the class's shared fields are initialised; the right-click handler rewrites
  ''' the items of this one menu for whichever node was clicked.
  ''' </summary>
  Public Shared treeContextMenu As ContextMenu = SVToolMain.TreeContextMenu
  ''' <summary>
  ''' Node last under the mouse, shared by all trees, so the tooltip is rebuilt only when the
  ''' pointer moves onto a different node.
  ''' </summary>
  Private Shared lastNode As TreeNode = Nothing

  Public ReadOnly Property TreeImageList() As ImageList
    Get
      Return tree_ImageList
    End Get
  End Property

  Public Sub New(ByVal serviceName As String, ByVal treeImages As ImageList)

    MyBase.New()

    tree_ImageList = treeImages
    ServiceTabPage = New TabPage(serviceName)
    ' Spaces are stripped and the tree gets the same suffix, so "Flu Clinic" gives
    ' "TabPage_FluClinic" and "TreeView_FluClinic", which the shared lookups pair up.
    ServiceTabPage.Name = "TabPage_" & serviceName.Replace(" ", "")
    OutputPanel = New Panel
    OutputPanel.AutoScroll = True
    OutputPanel.Width = 296
    OutputPanel.AutoScrollMargin = New System.Drawing.Size(0, 8)
    ' Docking runs from the back of the z-order to the front, and each BringToFront moves the new
    ' control forward. The output panel therefore takes the right edge, the hide panel sits to its
    ' left, the sort panel spans the remaining width at the top, and the tree fills what is left.
    OutputPanel.Parent = ServiceTabPage
    OutputPanel.BringToFront()
    OutputPanel.BackColor = System.Drawing.Color.White
    OutputPanel.Dock = DockStyle.Right

    HidePanel = New Panel
    HidePanel.Width = 23
    HidePanel.Parent = ServiceTabPage
    HidePanel.BringToFront()
    HidePanel.BackColor = SVToolMain.Colours.lightBlueGrey
    HidePanel.Dock = DockStyle.Right

    SortPanel = New Panel
    SortPanel.Height = 40
    SortPanel.Parent = ServiceTabPage
    SortPanel.BringToFront()
    SortPanel.BackColor = SVToolMain.Colours.lightBlueGrey
    SortPanel.Dock = DockStyle.Top

    ServiceTree = New System.Windows.Forms.TreeView
    ServiceTree.Name = "TreeView_" & serviceName.Replace(" ", "")
    ServiceTree.ImageList = tree_ImageList
    ServiceTree.Parent = ServiceTabPage
    ServiceTree.BringToFront()
    ServiceTree.Dock = DockStyle.Fill
    ServiceTree.Scrollable = True

    ' Registering the tree lets the shared methods find it from a tab name without a reference to
    ' this instance.
    Trees.Add(ServiceTree)
    HideButton = New Button
    HideButton.BackColor = System.Drawing.Color.WhiteSmoke
    HideButton.ForeColor = System.Drawing.SystemColors.ControlText
    HideButton.Text = ">"
    HideButton.Parent = HidePanel
    HideButton.Width = 15
    HideButton.Top = 50
    ' With top and bottom anchoring, the 50 pixel gaps above and below the button are kept as the
    ' hide panel resizes.
    HideButton.Height = HidePanel.Height - 100
    HideButton.Left = 4
    HideButton.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom
    ' Delays are in milliseconds: a shown tip stays for 20 seconds, waits 5 seconds before first
    ' appearing and 1 second between tips.
    treeToolTip.AutoPopDelay = 20000
    treeToolTip.InitialDelay = 5000
    treeToolTip.ReshowDelay = 1000
    treeToolTip.OwnerDraw = False
  End Sub

  ''' <summary>
  ''' The button text holds the state: "&gt;" means the output panel is shown, "&lt;" means it is
  ''' hidden.
  ''' </summary>
  Private Sub HideButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HideButton.Click
    If HideButton.Text = ">" Then
      HideButton.Text = "<"
      OutputPanel.Hide()
    Else
      HideButton.Text = ">"
      OutputPanel.Show()
    End If
  End Sub

  ''' <summary>
  ''' Buttons are restyled and stored here; they are parented and positioned only when GetTab first
  ''' runs.
  ''' </summary>
  Public Sub AddReportButtons(ByVal ParamArray ReportButtons() As Button)
    For Each reportButton As Button In ReportButtons
      reportButton.BackColor = System.Drawing.Color.Transparent
      reportButton.UseVisualStyleBackColor = True
      reportButton.ForeColor = System.Drawing.SystemColors.ControlText
      _ReportButtons.Add(reportButton)
    Next
  End Sub

  Public ReadOnly Property ReportButtons() As Button()
    Get
      ' With no buttons the upper bound is -1, which gives an empty array rather than Nothing.
      Dim buttons(_ReportButtons.Count - 1) As Button
      For i As Integer = 0 To _ReportButtons.Count - 1
        buttons(i) = _ReportButtons(i)
      Next
      Return buttons
    End Get
  End Property

  Public Sub AddGroupButtons(ByVal ParamArray GroupButtons() As RadioButton)
    For Each groupButton As RadioButton In GroupButtons
      groupButton.BackColor = System.Drawing.Color.Transparent
      groupButton.UseVisualStyleBackColor = True
      groupButton.ForeColor = System.Drawing.SystemColors.ControlText
      _GroupButtons.Add(groupButton)
    Next
  End Sub

  Public ReadOnly Property GroupButtons() As RadioButton()
    Get
      Dim buttons(_GroupButtons.Count - 1) As RadioButton
      For i As Integer = 0 To _GroupButtons.Count - 1
        buttons(i) = _GroupButtons(i)
      Next
      Return buttons
    End Get
  End Property

  ''' <summary>
  ''' Builds the report and group layouts on the first call only; later calls just return the same
  ''' page.
  ''' </summary>
  Public Function GetTab() As TabPage
    If Not tabCreated Then
      ReportBtnGroup = New GroupBox
      ReportBtnGroup.Text = "Reports"
      ReportBtnGroup.Parent = Me.OutputPanel
      ReportBtnGroup.Top = 4
      ReportBtnGroup.Left = 8

      If _ReportButtons.Count > 0 Then
        Dim left As Integer
        Dim buttonTop As Integer
        Dim count As Integer
        ' Buttons go in two 100 pixel columns at x 16 and 144, and a lone last button is centred
        ' at x 80. For three buttons: (16,18), (144,18), then (80,44), giving a group height of
        ' 74.
        If _ReportButtons.Count > 1 Then
          left = 16
          buttonTop = 18
          count = 1
        Else
          left = 80
          buttonTop = 18
          count = 1
        End If

        For Each _button As Button In _ReportButtons
          _button.Parent = ReportBtnGroup
          _button.Width = 100
          _button.Height = 23
          _button.Left = left
          _button.Top = buttonTop
          ' count runs one ahead of the buttons placed, so after a row is finished, count equal to
          ' the total means exactly one button remains; that button is centred.
          count += 1

          If left = 16 Then
            left = 144
          Else
            ' Rows are 26 pixels apart (23 high plus a 3 pixel gap); buttonTop ends at the top of
            ' the next, unused row.
            buttonTop += 26

            If count = _ReportButtons.Count Then
              left = 80
            Else
              left = 16
            End If
          End If
        Next
        ' One or two buttons give 18 + 26 + 4 = 48; three or four give 74.
        ReportBtnGroup.Height = buttonTop + 4
        ReportBtnGroup.Width = 260
      Else
        ReportBtnGroup.Visible = False
      End If

      ' Radio buttons are drawn as toggle buttons in one row after the "Group By:" label, 130
      ' pixels apart, so the third starts at x 64 + 260 = 324.
      If _GroupButtons.Count > 0 Then
        Dim groupLabel As New Label
        groupLabel.Text = "Group By:"
        groupLabel.Parent = SortPanel
        groupLabel.Left = 8
        groupLabel.Top = 12
        groupLabel.AutoSize = True
        Dim left As Integer = 64
        For Each _button As RadioButton In _GroupButtons
          _button.Appearance = Windows.Forms.Appearance.Button
          _button.Parent = SortPanel
          _button.Width = 120
          _button.Top = 8
          _button.Height = 23
          _button.Left = left
          _button.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
          left += 130
        Next
      Else
        SortPanel.Visible = False
      End If

      tabCreated = True
    End If

    Return ServiceTabPage
  End Function

  ''' <summary>
  ''' Vertical offset for content placed below the Reports group: 78 for three report buttons, and 0
  ''' before GetTab has run or when there are no report buttons.
  ''' </summary>
  Public Function getStart() As Integer
    If tabCreated And _ReportButtons.Count > 0 Then
      Return ReportBtnGroup.Height + 4
    Else
      Return 0
    End If
  End Function

  Public Function getImageList() As ImageList
    Return tree_ImageList
  End Function

  Public Sub clearTree()
    ServiceTree.Nodes.Clear()
  End Sub

  Public Sub addNode(ByRef nodeName As TreeNode)
    ServiceTree.Nodes.Add(nodeName)
  End Sub

  Public Sub removeNode(ByVal nodeName As TreeNode)
    If ServiceTree.Nodes.Contains(nodeName) Then
      ServiceTree.Nodes.Remove(nodeName)
    End If
  End Sub
  ''' <summary>
  ''' The part after the first underscore is matched against the tree names: "TabPage_Flu" finds
  ''' "TreeView_Flu". A service name containing an underscore therefore finds no tree. Returns
  ''' Nothing when no tree matches or the matching tree has no selection.
  ''' </summary>
  Public Shared Function getSelectedNode(ByVal tabName As String) As TreeNode
    If tabName.Contains("_") Then
      Dim tName As String = tabName.Split("_"c)(1)
      For Each tree As TreeView In Trees
        If tree.Name = "TreeView_" & tName Then
          If tree.SelectedNode IsNot Nothing Then
            Return tree.SelectedNode
          End If
        End If
      Next
    End If
    Return Nothing
  End Function
  ''' <summary>
  ''' Uses the same name matching as getSelectedNode; trees without nodes are skipped.
  ''' </summary>
  Public Shared Sub colapseTree(ByVal tabName As String)
    If tabName.Contains("_") Then
      Dim tName As String = tabName.Split("_"c)(1)
      For Each tree As TreeView In Trees
        If tree.Name = "TreeView_" & tName Then
          If tree.Nodes.Count > 0 Then
            tree.CollapseAll()
          End If
        End If
      Next
    End If
  End Sub

  Private Sub ServiceTree_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ServiceTree.MouseDown

    If e.Button = MouseButtons.Right Then

      ' A right click also moves the selection to the node under the cursor, or clears it when
      ' there is none.
      ServiceTree.SelectedNode = ServiceTree.GetNodeAt(e.Location)
      If Not ServiceTree.SelectedNode Is Nothing Then

        'If the right mouse click was on a node then persue the treeinfo for this node.
        'process the tag text
        '**Treeinfo data seems to be transversal and needs walking up the tree to a main page to pick up the info.
        Dim selNode As TreeNode = ServiceTree.SelectedNode
        Dim treeItem As TreeInfo = Nothing
        ' Walks up from the clicked node until it reaches a TreeInfo marked as a main node. The
        ' loop stops at level 0 without reading that node's Tag, so a clicked root node leaves
        ' treeItem as Nothing. If no main node is found, treeItem keeps whatever the last tagged
        ' node below the root left in it.
        Do Until selNode.Level = 0
          If Not selNode.Tag Is Nothing Then
            ' Tags are recognised by the end of their type name rather than by a type test.
            If selNode.Tag.GetType.ToString.EndsWith("TreeInfo") Then
              treeItem = CType(selNode.Tag, TreeInfo)
            Else
              treeItem = Nothing
            End If
            If Not treeItem Is Nothing Then
              If treeItem.IsMainNode Then
                Exit Do
              Else
                selNode = selNode.Parent
              End If
            Else
              selNode = selNode.Parent
            End If
          Else
            selNode = selNode.Parent
          End If
        Loop
        If Not treeItem Is Nothing Then
          If treeItem.AllowDebug Then
            ' The label becomes, for example, "Debug Smith, Anne".
            treeContextMenu.MenuItems("Debug").Text = "Debug " & treeItem.Surname & ", " & treeItem.Forename
            treeContextMenu.MenuItems("Debug").Visible = True
          Else
            treeContextMenu.MenuItems("Debug").Visible = False
          End If
          If treeItem.AllowForceClaim Then
            ' Printing and emailing are each controlled by their own application flag, so either
            ' claim item can show alone.
            If SVToolMain.EnablePrintForcedClaims Then
              treeContextMenu.MenuItems("Claim").Text = "Print " & treeItem.ServiceName & " force claim for " & treeItem.Surname & ", " & treeItem.Forename
              treeContextMenu.MenuItems("Claim").Visible = True
            Else
              treeContextMenu.MenuItems("Claim").Visible = False
            End If

            If SVToolMain.EnableEmailForcedClaims Then
              treeContextMenu.MenuItems("EmailClaim").Text = "Email " & treeItem.ServiceName & " force claim for " & treeItem.Surname & ", " & treeItem.Forename
              treeContextMenu.MenuItems("EmailClaim").Visible = True
            Else
              treeContextMenu.MenuItems("EmailClaim").Visible = False
            End If
          Else
            treeContextMenu.MenuItems("Claim").Visible = False
            treeContextMenu.MenuItems("EmailClaim").Visible = False
          End If

          ' Cleared on every right click so insert items from the previously clicked node do not
          ' pile up.
          treeContextMenu.MenuItems("Data Entry").MenuItems.Clear()

          ' And evaluates both sides. The item appears only when the node has insert menus and one
          ' of the UseGPass or UseVision flags is set; AllowInserts then chooses between a live
          ' submenu and a disabled notice.
          If treeItem.ReadCodeInsertMenus.Count > 0 And (SVToolMain.UseGPass Or SVToolMain.UseVision) Then
            treeContextMenu.MenuItems("Data Entry").Visible = True
            If treeItem.AllowInserts Then
              treeContextMenu.MenuItems("Data Entry").Text = "Data Entry"
              treeContextMenu.MenuItems("Data Entry").Enabled = True
              For Each menuitem As MenuItem In treeItem.ReadCodeInsertMenus
                treeContextMenu.MenuItems("Data Entry").MenuItems.Add(menuitem)
              Next
            Else
              treeContextMenu.MenuItems("Data Entry").Text = "Data has already been entered for this patient"
              treeContextMenu.MenuItems("Data Entry").Enabled = False
            End If

          Else
            treeContextMenu.MenuItems("Data Entry").Visible = False
          End If
        Else
          'if no treeinfo or no patient data then no options available
          treeContextMenu.MenuItems("Data Entry").MenuItems.Clear()
          treeContextMenu.MenuItems("Data Entry").Visible = False
          treeContextMenu.MenuItems("Debug").Visible = False
          treeContextMenu.MenuItems("Claim").Visible = False
          treeContextMenu.MenuItems("EmailClaim").Visible = False
        End If
      Else
        'if right click is treeview (no node selected) then no options available
        treeContextMenu.MenuItems("Data Entry").MenuItems.Clear()
        treeContextMenu.MenuItems("Data Entry").Visible = False
        treeContextMenu.MenuItems("Debug").Visible = False
        treeContextMenu.MenuItems("Claim").Visible = False
        treeContextMenu.MenuItems("EmailClaim").Visible = False
      End If
      ' The menu opens at the click point, in coordinates relative to the tree.
      SVToolMain.TreeContextMenu.Show(ServiceTree, e.Location)
    End If
  End Sub

  Private Sub ServiceTree_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ServiceTree.MouseLeave
    treeToolTip.Hide(ServiceTree)
  End Sub

  Private Sub ServiceTree_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ServiceTree.MouseMove
    ' Pointer coordinates are relative to the tree, and the tip is drawn 16 pixels down and right
    ' of the cursor.
    Dim node As TreeNode = ServiceTree.GetNodeAt(e.X, e.Y)
    If Not node Is Nothing Then
      ' Moving within the same node does nothing, so the tip is not redrawn on every mouse move.
      If Not lastNode Is node Then
        If treeToolTip.Active Then
          treeToolTip.Hide(ServiceTree)
        End If
        Dim treeItem As TreeInfo = Nothing
        If Not node.Tag Is Nothing Then
          If node.Tag.GetType.ToString.EndsWith("TreeInfo") Then
            treeItem = CType(node.Tag, TreeInfo)
          End If
          If Not treeItem Is Nothing Then
            ' An empty ToolTipText hides the tip instead of showing a blank one; a tag that is not
            ' a TreeInfo leaves the current state alone.
            If treeItem.ToolTipText = "" Then
              treeToolTip.Hide(ServiceTree)
            Else
              treeToolTip.ToolTipTitle = treeItem.ToolTipTitle
              treeToolTip.Show(treeItem.ToolTipText, ServiceTree, e.X + 16, e.Y + 16)
            End If
          End If
        End If
      End If
      lastNode = node
    Else
      treeToolTip.Hide(ServiceTree)
    End If
  End Sub

  ''' <summary>
  ''' Replaces the registry with an empty one, so trees built earlier can no longer be found by
  ''' getSelectedNode or colapseTree. Existing tabs keep working, and only tabs constructed
  ''' afterwards are registered.
  ''' </summary>
  Public Shared Sub Reset()
    Trees = New Collections.ObjectModel.Collection(Of TreeView)
    lastNode = Nothing
  End Sub

End Class

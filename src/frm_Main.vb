Option Strict On
Option Explicit On

Public Class frm_Main
    Private Sub frm_Main_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        status_label.Text = "Populating Tree with Assemblies & Types Names ....."
        ' Shown before PopulateTree so the window is visible while the tree fills; pnl_Controls
        ' and ToolStrip_Controls start disabled and are only enabled once the tree is complete.
        Me.Show()
        PopulateTree()
        status_label.Text = "Ready"
        pnl_Controls.Enabled = True
        ToolStrip_Controls.Enabled = True

    End Sub

    Private Sub lbl_EventsPropertiesNames_lbl_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lbl_EventsPropertiesNames_lbl.TextChanged
        '================================================================================================================================'
        ToolTip.SetToolTip(lbl_EventsPropertiesNames_lbl, lbl_EventsPropertiesNames_lbl.Text)
        '================================================================================================================================'
    End Sub
    '  This resets the ControlName textBox to trimmed Version, meaning that if the user typed any space characters at the 
    '  beginning or end of the name, then the name will be stripped of those characters
    Private Sub txt_CtrlName_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txt_CtrlName.Validated
        txt_CtrlName.Text = txt_CtrlName.Text.Trim

    End Sub
    ''' <summary>
    ''' Both radio buttons sit in the same panel, so switching either way raises this event and
    ''' reloads the list for the new mode.
    ''' </summary>
    Private Sub Rad_GenEvents_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Rad_GenEvents.CheckedChanged
        PopulatePropertiesEventsList()

    End Sub
    Private Sub ToolStripButton_About_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton_About.Click

        AboutBox.ShowDialog()

    End Sub
    Private Sub ToolStripBtn_GenDeclarations_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripBtn_GenDeclarations.Click

        If (txt_CtrlName.Text.Trim = "") Then
            MsgBox("Control Name must be set, before Generation starts")
            txt_CtrlName.Focus()
            Return
        End If
        ' Tag stays Nothing until a type's members have been loaded into the list, so nothing is
        ' generated before that.
        Dim Class_ As Type = CType(chkLst_EventsNames.Tag, Type)
        If Class_ Is Nothing Then Return
        status_label.Text = "Generating Events Declarations......."
        Dim Declarations As String = ""
        Dim PreFix As String = txt_CtrlName.Text
        ' The list is Sorted, so checked names reach the generator in alphabetical order. If
        ' nothing is checked, the sequence is empty.
        Dim SelectedItems As IEnumerable(Of String) = From chkItem In chkLst_EventsNames.CheckedItems _
           Select CStr(chkItem)
        ' Any state other than Events checked generates properties.
        If (Rad_GenEvents.Checked = True) Then
            Declarations = GenerateEventsDeclarations(Class_, PreFix, SelectedItems)
        Else
            Declarations = GeneratePropertiesDeclarations(Class_, PreFix, SelectedItems)
        End If
        status_label.Text = "Ready"
        Dim Cv As New frm_CodeViewer With {.GeneratedCode = Declarations}

        Cv.ShowDialog()

    End Sub

    Private Sub ToolStripBtn_Close_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripBtn_Close.Click
        Me.Close()

    End Sub
    '  the user has to press Enter key to populate the right panel with Events \ Propertys Names
    Private Sub trv_Classes_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles trv_Classes.KeyUp
        ' Only Enter loads the members; moving the selection with the arrow keys does not.
        If (e.KeyCode = System.Windows.Forms.Keys.Enter) Then
            PopulatePropertiesEventsList()
        End If

    End Sub
    Private Sub trv_Classes_NodeMouseDoubleClick(ByVal sender As Object, ByVal e As TreeNodeMouseClickEventArgs) Handles trv_Classes.NodeMouseDoubleClick
        PopulatePropertiesEventsList()

    End Sub
    Private Sub PopulateTree()
        Dim Assemblies As Reflection.Assembly() = System.AppDomain.CurrentDomain.GetAssemblies
        For Each Ass As Reflection.Assembly In From AssT In Assemblies _
                      Order By AssT.GetName.Name _
                      Select AssT

            'Do not Populate the Tree with The Current Assembly Name
            If Ass.GetName.Name = System.Reflection.Assembly.GetExecutingAssembly.GetName.Name Then Continue For

            Dim ParentNode As New TreeNode(Ass.GetName.Name) 'Assembly Name

            ' Lets the window repaint between assemblies during the long load.
            System.Windows.Forms.Application.DoEvents()
            ' Only classes with at least one event are listed, even when Properties is later
            ' chosen.
            For Each SubClass As System.Type In From AssT In Ass.GetTypes
                            Where AssT.IsClass And AssT.GetEvents.Count > 0
                            Order By AssT.Name Ascending
                            Select AssT


                ' Image 1 is ClassImg.bmp. The Type goes in Tag so PopulatePropertiesEventsList
                ' can read it back; assembly nodes have no Tag.
                ParentNode.Nodes.Add(SubClass.Name, SubClass.Name, 1, 1).Tag = SubClass
            Next


            '==============================================================================================================================================='
            '  the last thing to do is to check if this assembly has Classes or Not
            '  if it didn't contain any class,the assembly will be ommitted from the Tree
            If ParentNode.Nodes.Count > 0 Then
                Me.trv_Classes.Nodes.Add(ParentNode)
            End If

            '==============================================================================================================================================='
        Next
    End Sub
    '  This method populates the EventsNames\PropertiesNames Checklistbox
    '  depending on the selected radio button
    '  it also checks the Node in the treeView that is seleced for a Type
    '  if it found one, it stores the Type object in chkLst_EventsNames.Tag property (or shows an error message)
    '  then fills the Checklistbox with the EventNames/Properties 
    Sub PopulatePropertiesEventsList()
        If (trv_Classes.SelectedNode Is Nothing) Then Return
        ' An assembly node has no Tag, so this gives Nothing and the message below is shown.
        Dim Class_ As Type = CType(trv_Classes.SelectedNode.Tag, Type)
        If (Class_ Is Nothing) Then
            lbl_EventsPropertiesNames_lbl.Text = "Choose a node that Represents a Type"
            Return
        End If

        Dim SelectedEventsPropertiesNamesList As IEnumerable(Of String)
        If (Rad_GenEvents.Checked = True) Then
            ' Jumps past the update, so the list and its Tag keep the type that was loaded before.
            If Class_.GetEvents.Count = 0 Then GoTo NoEventsPropertiesFound
            lbl_EventsPropertiesNames_lbl.Text = "Events of type '" & Class_.Name & "'"
            SelectedEventsPropertiesNamesList = From Ev In Class_.GetEvents Select Ev.Name

        ElseIf (Rad_GenProperties.Checked = True) Then
            If Class_.GetProperties.Count = 0 Then GoTo NoEventsPropertiesFound
            lbl_EventsPropertiesNames_lbl.Text = "Propertys of type '" & Class_.Name & "'"
            SelectedEventsPropertiesNamesList = From Prop In Class_.GetProperties Select Prop.Name


        Else
            ' Neither option is checked: the list and Tag stay as they are.
            Return
        End If
        ' there are Events or Properties
        chkLst_EventsNames.Tag = Class_
        chkLst_EventsNames.Items.Clear()
        chkLst_EventsNames.Items.AddRange(SelectedEventsPropertiesNamesList.ToArray)
        Return
NoEventsPropertiesFound:
        lbl_EventsPropertiesNames_lbl.Text = "Seems like the type you selected doesn't have Events/Properties."

    End Sub
    '  when the user presses the Check button, the Menu item Checkall is clicked
    Private Sub SplitBttn_CheckOptions_ButtonClick(ByVal sender As Object, ByVal e As EventArgs) Handles SplitBttn_CheckOptions.ButtonClick
        ' The button part reuses Check All.
        ToolStripMnu_CheckAll.PerformClick()

    End Sub
    Private Sub ToolStripMnu_CheckAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMnu_CheckAll.Click
        For i As Integer = 0 To chkLst_EventsNames.Items.Count - 1
            chkLst_EventsNames.SetItemChecked(i, True)
        Next


    End Sub

    Private Sub ToolStripMnu_UnCheckAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMnu_UnCheckAll.Click
        For i As Integer = 0 To chkLst_EventsNames.Items.Count - 1
            chkLst_EventsNames.SetItemChecked(i, False)
        Next

    End Sub

    Private Sub ToolStripMnu_InvertCheck_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMnu_InvertCheck.Click
        For i As Integer = 0 To chkLst_EventsNames.Items.Count - 1
            chkLst_EventsNames.SetItemChecked(i, Not (chkLst_EventsNames.GetItemChecked(i)))
        Next

    End Sub
End Class

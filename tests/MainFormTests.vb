Imports System.Reflection

' The forms are shown under a display (Xvfb where there is no screen), one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainFormTests

    ' Shown as the program shows its main form: Load fills the tree.
    Private Shared Function ShownMainForm() As frm_Main
        Dim Form As New frm_Main
        Form.Show()
        Return Form
    End Function

    ' Enter on the tree, through the KeyUp event the program handles.
    Private Shared Sub PressEnter(ByVal Form As frm_Main)
        ' OnKeyUp is protected, so it is reached by reflection; invoking it raises KeyUp on the
        ' tree with Keys.Enter as a real key release would, with no focus or keyboard needed.
        GetType(TreeView).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(Form.trv_Classes, New Object() {New KeyEventArgs(Keys.Enter)})
    End Sub

    Private Shared Sub SelectType(ByVal Form As frm_Main, ByVal TypeToSelect As Type)
        ' Assembly nodes show the short assembly name, and Single fails the test if that name is
        ' found on no node or on several.
        Dim AssemblyNode As TreeNode = Form.trv_Classes.Nodes.Cast(Of TreeNode).Single(Function(n) n.Text = TypeToSelect.Assembly.GetName.Name)
        ' Type nodes are looked up by key, so this relies on each one having been added with its
        ' type's Name as key; an unknown key yields Nothing and selects nothing.
        Form.trv_Classes.SelectedNode = AssemblyNode.Nodes(TypeToSelect.Name)
    End Sub

    Private Shared Function ListedItems(ByVal Form As frm_Main) As String()
        Return Form.chkLst_EventsNames.Items.Cast(Of String).ToArray
    End Function

    <Fact>
    Public Sub Start_FillsTreeWithSortedAssembliesAndTheirClassesWithEvents()
        Using Form As frm_Main = ShownMainForm()
            Dim Names As String() = (From n As TreeNode In Form.trv_Classes.Nodes Select n.Text).ToArray

            ' Comparing against a sorted copy proves name order without assuming which assemblies
            ' happen to be loaded.
            Assert.Equal(Names.OrderBy(Function(n) n).ToArray, Names)
            Assert.Contains("System.Windows.Forms", Names)
            Assert.DoesNotContain("DeclarationsGenerator", Names)
            For Each AssemblyNode As TreeNode In Form.trv_Classes.Nodes
                Assert.NotEmpty(AssemblyNode.Nodes)
                ' Only type nodes carry a Tag, and that Tag is the Type itself.
                Assert.Null(AssemblyNode.Tag)
                For Each TypeNode As TreeNode In AssemblyNode.Nodes
                    Dim NodeType As Type = CType(TypeNode.Tag, Type)
                    Assert.Equal(NodeType.Name, TypeNode.Text)
                    ' GetEvents without flags returns public events, inherited ones included, so a
                    ' class qualifies through its base classes too.
                    Assert.True(NodeType.IsClass AndAlso NodeType.GetEvents.Length > 0)
                    Assert.Equal(1, TypeNode.ImageIndex)
                Next
            Next
            Assert.Equal("Ready", Form.status_label.Text)
            Assert.True(Form.pnl_Controls.Enabled)
            Assert.True(Form.ToolStrip_Controls.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub EnterOnType_ListsEventsOrProperties_AndSwitchingReloads()
        Using Form As frm_Main = ShownMainForm()
            SelectType(Form, GetType(Button))
            PressEnter(Form)

            Assert.Equal("Events of type 'Button'", Form.lbl_EventsPropertiesNames_lbl.Text)
            ' The list's Tag holds the shown type, so the radio buttons can reload the list
            ' without a second Enter.
            Assert.Same(GetType(Button), Form.chkLst_EventsNames.Tag)
            Assert.Equal(GetType(Button).GetEvents.Select(Function(ev) ev.Name).OrderBy(Function(n) n), ListedItems(Form))

            Form.Rad_GenProperties.Checked = True

            ' Checking the properties radio reloads the list for the same type at once.
            Assert.Equal("Propertys of type 'Button'", Form.lbl_EventsPropertiesNames_lbl.Text)
            Assert.Equal(GetType(Button).GetProperties.Select(Function(p) p.Name).OrderBy(Function(n) n), ListedItems(Form))

            Form.Rad_GenEvents.Checked = True

            Assert.Contains("Click", ListedItems(Form))
            ' Text is a property, not an event, so its absence shows the list was fully replaced.
            Assert.DoesNotContain("Text", ListedItems(Form))
        End Using
    End Sub

    <Fact>
    Public Sub EnterOnAssembly_AsksForAType_AndKeepsTheList()
        Using Form As frm_Main = ShownMainForm()
            SelectType(Form, GetType(Button))
            PressEnter(Form)
            Form.trv_Classes.SelectedNode = Form.trv_Classes.Nodes(0)
            PressEnter(Form)

            Assert.Equal("Choose a node that Represents a Type", Form.lbl_EventsPropertiesNames_lbl.Text)
            ' Enter on an assembly node only changes the label; the Tag still holds Button, so the
            ' earlier list stays.
            Assert.Same(GetType(Button), Form.chkLst_EventsNames.Tag)
        End Using
    End Sub

    <Fact>
    Public Sub CheckAll_UnCheckAll_InvertCheck()
        Using Form As frm_Main = ShownMainForm()
            SelectType(Form, GetType(Button))
            PressEnter(Form)
            Dim List As CheckedListBox = Form.chkLst_EventsNames
            Dim Count As Integer = List.Items.Count

            ' Clicking the main part of the split button checks every item.
            Form.SplitBttn_CheckOptions.PerformButtonClick()
            Assert.Equal(Count, List.CheckedItems.Count)

            Form.ToolStripMnu_UnCheckAll.PerformClick()
            Assert.Equal(0, List.CheckedItems.Count)

            List.SetItemChecked(0, True)
            Form.ToolStripMnu_InvertCheck.PerformClick()
            Assert.False(List.GetItemChecked(0))
            ' With only item 0 checked, inverting unchecks it and checks all the others, giving
            ' Count - 1.
            Assert.Equal(Count - 1, List.CheckedItems.Count)

            Form.ToolStripMnu_UnCheckAll.PerformClick()
            ' Unchecking first ensures that Check All itself checks every item, whatever the
            ' earlier state.
            Form.ToolStripMnu_CheckAll.PerformClick()
            Assert.Equal(Count, List.CheckedItems.Count)
        End Using
    End Sub

End Class

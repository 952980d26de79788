Imports SMB1380GUI.BadgerControls
Imports Microsoft.VisualBasic.PowerPacks
Public Class SearchDescriptions
    Private _tabMain As TabControl
    ''' <summary>
    ''' Stale highlights are found by comparing colours. Any control whose own BackColor equals this
    ''' value is reset on the next search as if it had been highlighted.
    ''' </summary>
    Private _HighlightColor As Color = Color.Moccasin
    Private _PanelTitleBackColor As Color = Color.LightCyan

    ''' <summary>
    ''' This must run before any search. Until it does, MainTabControl is Nothing and
    ''' SelectControl's exception is swallowed, so nothing is selected.
    ''' </summary>
    Public Sub InitSearchCombo(ByVal tc As TabControl)
        Me.MainTabControl = tc
        Me.GetTextForSearch(tc)
    End Sub

    ''' <summary>
    ''' Assigning Text here raises TextChanged, so this hint is filtered against the items like
    ''' typed text.
    ''' </summary>
    Private Sub SummitSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Readin each description from user interface and put into string array 
        'Selection = list box so user can select description to find
        cboSearch.Text = "Search for Description"
    End Sub

    Private Property MainTabControl() As TabControl
        Get
            Return _tabMain
        End Get
        Set(ByVal value As TabControl)
            _tabMain = value
        End Set
    End Property

#Region "Search: Control Enumerator and Select Control"


    ''' <summary>
    ''' A container with children is recursed into and is then passed to the helper itself, so a
    ''' Panel's caption is collected as well as its children's. Only when the starting control has
    ''' no children does the helper see it directly.
    ''' </summary>
    Public Sub GetTextForSearch(ByVal ctl As Control)
        'This method pulls information from controls 
        'and inserts it into the combo box used to search for text.

        If (ctl.HasChildren) Then
            'If return control is a Panel (Panel Title) then there is code to add the 
            'title.name to the combobox.  The text is NOT actually a Control.  The 
            'combobox should have an item added for each badger control (anything with 
            'a bit assignment). The one exception is the radio button.
            For Each c As Control In ctl.Controls
                'For reach Control in This Control we will always want to see if its 
                'Child holds bits

                If c.HasChildren Then
                    'Inner Controls call this method to flesh out their children
                    GetTextForSearch(c)
                End If

                'Helper function will determine what to do based off type of control
                'We will get back a string (which probably needs to be added to ComboBox)
                'NOTE: Panel info will only return if we have NUMBITS
                Dim ns As String = GetTextForSearchHelper(c)
                If ns = "" Then
                    'Do not place into string.
                Else
                    ' Items.Add does not skip duplicates, so a caption shared by several controls
                    ' appears several times. Calling InitSearchCombo again adds every caption a
                    ' second time.
                    cboSearch.Items.Add(ns)
                End If

            Next
        Else
            'If return Control is an Image Box or Textbox it will have title internally
            Dim ns As String = GetTextForSearchHelper(ctl)
            If ns = "" Then
                'Do not place into string.
            Else
                cboSearch.Items.Add(ns)
            End If
        End If
        ' Re-applying Sorted keeps the items alphabetical. The suggestion list copies them in that
        ' order.
        cboSearch.Sorted = True
    End Sub

    ''' <summary>
    ''' Types are matched by exact runtime class name, so a subclass of any listed type falls
    ''' through and yields "". An empty return means the control is left out of the search list.
    ''' </summary>
    Private Function GetTextForSearchHelper(ByVal mainCtrl As Control) As String
        'Since I'm going to be calling a Subcky function (GetCaption) I need to
        'build a temporary controller.  Each instance of subform has own controller.
        Dim _scController As New clsSecondaryController

        'Each control inherites a "name", but I'm pretty sure I don't really need it for
        'this process.  I just need to retrieve Text prop of Labels, ImageBoxes and TextBoxes.
        'Controls are DYMANCLY created... meaning they don't have a name :) ...perty Smart huh? :)
        Select Case mainCtrl.GetType.Name.ToUpper
            ' A plain Panel's caption is always returned, with no NumOfBits check.
            Case "Panel".ToUpper
                'Panel is moving target so have to return Scontroller to get caption
                Return _scController.GetCaption(CType(mainCtrl, Panel))
            Case "BadgerPanel".ToUpper
                'ATTN: The BadgerPanel and BadgerSubPanel don't 
                'have any children... so it's NumofBits property is always -1.
                'If the value is <= -1 then the control is skipped and not added.
                If CType(mainCtrl, BadgerPanel).NumOfBits <= 0 Then
                    Return ""
                Else
                    Return _scController.GetCaption(CType(mainCtrl, Panel))
                End If
            Case "BadgerComboBox".ToUpper
                'Need the NumOfBits property to determine if an item of this type
                'should be added to the combobox.  If an item is not added to the
                'combobox then we can't search it.
                If CType(mainCtrl, BadgerComboBox).NumOfBits <= 0 Then
                    Return ""
                Else
                    Return _scController.GetLabelControl(mainCtrl, mainCtrl.Parent).Text
                End If
            Case "ShapeContainer".ToUpper
                Dim routineReturn As BadgerOvalShape

                'The only control in the GUI using Shape Containers are 
                'the Ovals. This Check prevents "GetLabelControl" from
                'producing an error.  Eventhough the Shape Container
                'held a LineShape, it still has a bitID.
                If CType(mainCtrl, ShapeContainer).Shapes(0).GetType.Name = "LineShape" Then
                    Return ""
                Else
                    routineReturn = CType(CType(mainCtrl, ShapeContainer).Shapes(0), BadgerOvalShape)

                    ' The caption label is looked up under the grandparent, one level above the
                    ' ShapeContainer's own parent.
                    Dim label As Control = (_scController.GetLabelControl(mainCtrl, mainCtrl.Parent.Parent))

                    ' When no label is found, control drops out of the Select and the final "" is
                    ' returned.
                    If Not IsNothing(label) Then
                        If routineReturn.NumOfBits <= 0 Then
                            Return ""
                        Else
                            Return label.Text
                        End If
                    End If
                End If
            Case "BadgerRadioButton".ToUpper
                'User should search by TabPages only for RadioButtons.  Tab names have been changed to
                'Description.  PWRSAV needs to be changed to Power Save, etc.
                If CType(mainCtrl, BadgerRadioButton).NumOfBits <= 0 Then
                    Return ""
                Else
                    Return mainCtrl.Text
                End If
            Case "BadgerCheckBox".ToUpper
                If CType(mainCtrl, BadgerCheckBox).NumOfBits <= 0 Then
                    Return ""
                Else
                    Return mainCtrl.Text
                End If
        End Select
        ' Any type not listed above yields "", so it is never searchable.
        Return ""

    End Function

    ''' <summary>
    ''' Any exception ends the walk silently. Pages after the failing control keep whatever
    ''' highlight they had.
    ''' </summary>
    Private Sub SelectControl()
        Try

            'Collection of TabPage objects for the main form.
            If cboSearch.Text = "" Then
                Exit Sub
            End If

            ' Every tab page is walked even after a match, so old highlights are cleared
            ' everywhere. Each match sets SelectedTab again, so with several matches the page of
            ' the last one in walk order stays selected.
            For Each TP As TabPage In MainTabControl.TabPages
                For Each c As Control In TP.Controls
                    SelectControlHelper(c, TP)
                Next
            Next
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Only controls without children are compared and highlighted; containers are just descended.
    ''' A panel that holds child controls therefore never gets highlighted itself.
    ''' </summary>
    Private Sub SelectControlHelper(ByVal ctl As Control, ByVal tp As TabPage)
        'This method first matches a control label by looking at its name.
        'Every control that matches the name shoud then appear highlighted on
        'the form.  The first control should appear directly in the 
        'viewable area.  Then after any match any TabControl parents should
        'also be set to the proper tab.
        'Get the primary Tab object
        'Get the Tab object for the other Tabcontrol on the primary Tab Object.
        'EX GUI structure - mainTabObject - Presets_2nd_TabControl

        'NOTE Every Name of panel titles matches that of the second PageTab therefore
        'we can enumerate children like that of the main PageTab


        If ctl.HasChildren Then
            For Each c As Control In ctl.Controls
                'Recursive
                SelectControlHelper(c, tp)
            Next
        Else
            'Controls without children 
            Select Case ctl.GetType.Name.ToUpper
                Case "BadgerPanel".ToUpper, "Panel".ToUpper
                    'Panel titles are moving targets.  The text stays the same all index positions 
                    'change dynamically... except PTX_PTT which retains same index on all GUIs.
                    Dim scController As New clsSecondaryController

                    If scController.GetCaption(CType(ctl, Panel)) = cboSearch.Text Then
                        Dim TC As TabPage = GetSecondaryTabControl(ctl)
                        If Not IsNothing(TC) Then
                            'The current control "ctl" is the item in the SelectedTab found by the
                            'user's selection.  This next command only makes changes if a second
                            'TabControl indeed exists.  If Not nothing then their is a change.
                            If TC.Parent.Name <> Me.MainTabControl.Name Then
                                'Selcted the TabPage of the Dymanically created TabControl if 
                                'user searched a control on that TabControl.  The parent is the
                                'TabControl which must selected the TabPage for the searched
                                'item to be visible in the GUI.
                                CType(TC.Parent, TabControl).SelectedTab = TC
                            End If
                        End If
                        'Selct the main TabPage based off search selction "tp"
                        MainTabControl.SelectedTab = tp
                        'Focus will change the text in the Search Combo to the same as the 
                        'ListBox.  I don't want the List Box to change until hears the Enter Key.
                        lstSearch.Focus()
                        'Lets hightlight so user knows which control(s) they have selected.
                        'I'm going to highlight everything like the Panel Title.
                        'Otherwise I have to create code that will find each label
                        'control within the panel... etc etc.
                        ctl.BackColor = _HighlightColor
                    Else
                        ' The highlight is removed only if it is still the highlight colour. The
                        ' restored colour is the title colour, not whatever the control had
                        ' before.
                        If ctl.BackColor = _HighlightColor Then ctl.BackColor = _PanelTitleBackColor
                    End If
                Case Else
                    'Labels and TextBoxes and imageBoxes only 
                    If ctl.Text = cboSearch.Text Then
                        Dim TC As TabPage = GetSecondaryTabControl(ctl)
                        If Not IsNothing(TC) Then
                            If TC.Parent.Name <> Me.MainTabControl.Name Then
                                'Selcted the TabPage of the Dymanically created TabControl if 
                                'user searched a control on that TabControl.  The parent is the
                                'TabControl which must selected the TabPage for the searched
                                'item to be visible in the GUI.
                                CType(TC.Parent, TabControl).SelectedTab = TC
                            End If
                        End If
                        'Selct the main TabPage based off search selction "tp"
                        MainTabControl.SelectedTab = tp
                        'Focus will change the text in the Search Combo to the same as the 
                        'ListBox.  I don't want the List Box to change until hears the Enter Key.
                        lstSearch.Focus()
                        'Lets hightlight so user knows which control(s) they have selected.
                        'I'm going to highlight everything like the Panel Title.
                        'Otherwise I have to create code that will find each label
                        'control within the panel... etc etc.

                        ctl.BackColor = _HighlightColor
                    Else
                        'Clear highlight when control no longer needing highlight.
                        Select Case ctl.Parent.GetType.Name.ToUpper
                            Case "BadgerPanel".ToUpper, "Panel".ToUpper
                                ' A Label docked to the top of a panel is treated as that panel's
                                ' title and gets the title colour back. Everything else inside a
                                ' panel goes back to white.
                                If ctl.Dock = DockStyle.Top And ctl.GetType.Name.ToUpper = "Label".ToUpper Then
                                    If ctl.BackColor = _HighlightColor Then ctl.BackColor = _PanelTitleBackColor
                                Else
                                    If ctl.BackColor = _HighlightColor Then ctl.BackColor = Color.White
                                End If
                            ' Controls outside a panel always go back to white.
                            Case Else
                                'Labels in top of panel have a background of LightCyan while controls below have white background.
                                If ctl.BackColor = _HighlightColor Then ctl.BackColor = Color.White
                        End Select
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' This returns the nearest TabPage ancestor, climbing one parent per call, or Nothing when
    ''' there is none. For a control placed directly on a main tab page, this is that page itself.
    ''' </summary>
    Private Function GetSecondaryTabControl(ByVal ctl As Control) As TabPage
        'A tab object has three types of controls sitting on top of these six 
        'tab object bottom, right and left borders, table layout panel and or 
        'All controls on a TabControl (Presets_2ndTabcontrol) will have an actual
        'name ie PA_CTRL_22 XMT_PA_IDAC_22 or whatnot

        'Depending on how deep the tabcontrols were nested you could have to
        'look at the name directly above until finally find the name of the
        'tabpage that is a child of the Main Tabpage.

        'Example CmdTabControl.TabPages(2)->GSMSAR->GainAdjustment
        '                                ->GSMSAR                            
        '        Where "GSMSAR->GainAdjustment->PaTable"
        '                                     ->PaTable"
        '        And "GSMSAR" is a tabpage found within CmdTabControl.TabPages(2)
        'Ex. Command->PHYMOD->PaTable
        'PHYMOD is a tabpage found within the main tab control and it is the
        'primary tab control of the gui. The GSMSAR is a tabpage found within PHYMOD
        'and Pa is the 3rd tabcontrol (if you will) found within GSMSAR.
        'It is possible to have more than 3 TabControls nested in this fashion.
        'This can happen for sure with subforms.


        If IsNothing(ctl.Parent) Then Return Nothing

        'this is an example of how to find specialty parent tabcontrols...sigh
        Select Case ctl.Parent.GetType.Name.ToUpper
            Case "TabPage".ToUpper
                Return CType(ctl.Parent, TabPage)
            Case Else
                'Call itsself again until finally find the top control
                'which would be the last TabPage
                Return GetSecondaryTabControl(ctl.Parent)

        End Select
    End Function
#End Region

#Region "ComboBox and ListBox Events"

    Private Sub cboSearch_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSearch.SelectedIndexChanged
        Try
            'By only insert selected text after user hit enter and handled event
            'user can make selction from either listbox or combobox.
            'However, user can use the Tab Key to move away from the combobox field then
            'the selected index will change when focus lost.

            'Remember TextChanged event filters when searchs are invoked

            ' The list is hidden before the search runs, so the selected page is not covered by
            ' stale suggestions.
            lstSearch.Visible = False
            SelectControl()
            Me.SendToBack()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSearch.TextChanged

        Try
            Dim selectedText As String = cboSearch.Text

            'If user selects the text from the ListBox "lstSearch_Click" then 
            'the combobox Text Property will change as well.  This happens
            'even though the lstSearch member has not yet been changed and
            'cboSearch membered yet 'SelectedIndexChanged' event.
            'To prevent the search from performing two selected item selects"frm.SelectControl"
            'when the last letter of the searchtext is done.  I've included this check 
            'below.  Otherwise everytime the user selects an item from the pre-select
            'ListBox, the cboSearch.Text is changed triggering this event. This code runs
            'run once for every text property change.
            'ListBox is then selected causing
            'the cabob text to change again triggering this event again.
            If lstSearch.Text = selectedText Then SelectControl()
            ' When the text is empty, the suggestions are hidden and the search stops.
            ' SelectControl also returns at once on empty text.
            If cboSearch.Text = "" Then
                'Reset back to pre search text.
                lstSearch.Visible = False
                Me.SendToBack()
                Exit Sub
            Else
                'Add matched items to ListBox when characters are entered into
                'ComboBox.Text field. ComboBox.Contains does match case for 
                'letters.  That is why bothwords are converted to uppercase.
                lstSearch.Items.Clear()
                ' The full item list, duplicates included, is scanned on every text change.
                For Each i As Object In cboSearch.Items
                    ' Both sides are upper-cased so the match ignores case. For example, typing
                    ' "gain" lists "Gain Adjust".
                    If i.ToString.ToUpper.Contains(cboSearch.Text.ToUpper) Then
                        lstSearch.Items.Add(i)
                    End If
                Next
                'Only show list box if there is something to show in it.
                If lstSearch.Items.Count > 0 Then
                    ' BringToFront lets the suggestion list overlap neighbouring controls.
                    ' SendToBack elsewhere keeps the hidden list from covering them.
                    lstSearch.Visible = True
                    Me.BringToFront()
                Else
                    lstSearch.Visible = False
                    'Send Back So Hints Combobox will be not hide any controls.
                    Me.SendToBack()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lstSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSearch.Click
        Try
            Dim highlight As String = lstSearch.Text
            If lstSearch.Text = highlight Then
                SelectControl()
                ' Setting the text raises TextChanged, and that handler calls SelectControl again
                ' now that the combo text equals the list's selected item. The call on the line
                ' above still searches with the combo text as it was before the click.
                cboSearch.Text = highlight
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lstSearch_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles lstSearch.KeyDown
        Try
            If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
                'Do nothing so we can support List Control Arrow indexing.
                lstSearch.Focus()
            ElseIf ((e.KeyValue <= 90 And e.KeyValue >= 65) Or (e.KeyCode = Keys.Space) Or (e.KeyCode = Keys.Back) Or (e.KeyCode = Keys.Enter)) Then
                'Redirect any character or space entered back to the cboSearch_textbox.
                cboSearch.Focus()
                ' The combo gets focus before its SelectedText is replaced, so the list's item
                ' goes into the combo's edit field.
                If e.KeyCode = Keys.Enter Then
                    cboSearch.SelectedText = lstSearch.Text
                    lstSearch.Visible = False
                    Me.SendToBack()
                ElseIf e.KeyCode = Keys.Space Then
                    'For Back or Spaceto Work I have to cut this event to reverse.
                    cboSearch.SelectedText = cboSearch.Text & " "
                ElseIf e.KeyCode = Keys.Back Then
                    cboSearch.SelectedText = cboSearch.Text.Substring(0, Math.Max(0, cboSearch.Text.Length - 1))
                Else
                    ' KeyCode.ToString gives the key name, so pressing Keys.B appends "b".
                    cboSearch.SelectedText = cboSearch.Text & e.KeyCode.ToString.ToLower
                End If

            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub cboSearch_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles cboSearch.KeyDown
        Try
            If e.KeyCode = Keys.Down Then
                ' The key is marked handled so the combo does not step through its own items.
                ' Focus moves to the first suggestion only when there is one.
                e.Handled = True
                If lstSearch.Items.Count > 0 Then
                    lstSearch.SelectedIndex = 0
                    lstSearch.Focus()
                End If
            End If


        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class

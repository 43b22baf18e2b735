' A COM-registered Windows Forms user control that wraps a media-player toolstrip and exposes it
' to COM hosts. Clicks on the strip and its drop-down menus are turned into named COM events, so
' the host decides what each action does. The host in turn sets up menus, button states, labels,
' colours and icon sets through public methods. The designer-created items (ToolStripMain,
' btnOpen, cmOpen, cmAudioStream, cmPlayback, cmAudioChannel) are shared by all handlers, and the
' constructor must attach the custom renderer before any colour-scheme call. WndProc and
' ValidationHandler work together to raise Enter, Leave and validation events for the control as a
' whole.
Imports System.ComponentModel
Imports System.Windows.Forms.Control
Imports System.Security.Permissions
Imports System.Runtime.InteropServices

''' <summary>
''' The three GUID constants below feed this attribute, so the class, its interface and its event
''' interface keep fixed COM identities.
''' </summary>
<ComClass(InteropVideoToolstrip.ClassId, InteropVideoToolstrip.InterfaceId, InteropVideoToolstrip.EventsId)>
Public Class InteropVideoToolstrip

    'These GUIDs provide the COM identity for this class 
    'and its COM interfaces. If you change them, existing 
    'clients will no longer be able to access the class.
    Public Const ClassId As String = "47acc9a4-2328-42a9-a0c3-c41f1d6c3fb6"
    Public Const InterfaceId As String = "f381aab4-f845-42b8-88ca-23817a27a95e"
    Public Const EventsId As String = "8ca8b992-1dc1-47e2-97ac-5a0afc2992ae"

    ' Ensure that the component is COM visible - useful when building this dll with regasm
    <ComRegisterFunction()>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Private Shared Sub Register(ByVal t As Type)
        ' Runs when the assembly is registered with regasm; the extra registration work is handed
        ' to ComRegistration for this control type.
        ComRegistration.RegisterControl(t)
    End Sub

    <ComUnregisterFunction()>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Private Shared Sub Unregister(ByVal t As Type)
        ' Mirror of Register, run when the assembly is unregistered, so the registration entries
        ' are removed again.
        ComRegistration.UnregisterControl(t)
    End Sub


    ''' Events exposed to COM clients
    ''' 

    Public Event Click()
    ''' <summary>
    ''' Click and DblClick carry no arguments, so COM clients get plain notifications rather than
    ''' .NET EventArgs.
    ''' </summary>
    Public Event DblClick()

    Private Sub InteropUserControl_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Click
        ' Relays the base control's Click to COM subscribers through the shadowing Click event
        ' declared above.
        RaiseEvent Click()
    End Sub
    Private Sub InteropUserControl_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.DoubleClick
        RaiseEvent DblClick()
    End Sub

    ''' COM-Visible properties to match base control behaviors

    ' Visible Property
    Public Shadows Property Visible() As Boolean
        Get
            Return MyBase.Visible
        End Get
        Set(ByVal Value As Boolean)
            MyBase.Visible = Value
        End Set
    End Property

    ' Enabled Property
    Public Shadows Property Enabled() As Boolean
        Get
            Return MyBase.Enabled
        End Get
        Set(ByVal Value As Boolean)
            MyBase.Enabled = Value
        End Set
    End Property

    ' ForegroundColor Property
    Public Property ForegroundColor() As Integer
        Get
            ' COM clients work with OLE colour integers, so the helper converts the control's
            ' Color to and from that form in both directions.
            Return ActiveXControlHelpers.GetOleColorFromColor(MyBase.ForeColor)
        End Get
        Set(ByVal Value As Integer)
            MyBase.ForeColor = ActiveXControlHelpers.GetColorFromOleColor(Value)
        End Set
    End Property

    ' BackgroundColor Property
    Public Property BackgroundColor() As Integer
        Get
            Return ActiveXControlHelpers.GetOleColorFromColor(MyBase.BackColor)
        End Get
        Set(ByVal Value As Integer)
            MyBase.BackColor = ActiveXControlHelpers.GetColorFromOleColor(Value)
        End Set
    End Property

    ' BackgroundImage
    Public Overrides Property BackgroundImage() As Image
        Get
            ' The getter always returns Nothing, whatever was assigned.
            Return Nothing
        End Get
        Set(ByVal Value As Image)
            If Not Value Is Nothing Then
                ' A non-null image only brings up an information box; the image itself is never
                ' applied.
                MsgBox("Setting the background image of an Interop UserControl is not supported, please use a PictureBox instead.", MsgBoxStyle.Information)
            End If
            ' Runs for every assignment, including Nothing, so the base background image is always
            ' cleared.
            MyBase.BackgroundImage = Nothing
        End Set
    End Property

    ' Refresh Method
    Public Overrides Sub Refresh()
        MyBase.Refresh()
    End Sub


    ''' COM-Visible properties and methods specific to extended functionality

    Private Sub UserControl_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.LostFocus
        ' Focus handling on leave is passed to the shared helper, which is given this control
        ' instance.
        Call ActiveXControlHelpers.HandleFocus(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        ' InitializeComponent creates ToolStripMain and the menu items, so it has to run before
        ' any of the lines below touch them.
        Call InitializeComponent()
        Call OnCreateControl()
        Application.EnableVisualStyles()

        ' Later casts here and in SetColorScheme depend on this renderer being a
        ' clsMyToolStripRenderer that is also a ToolStripProfessionalRenderer; replacing it with
        ' another type makes those casts throw.
        ToolStripMain.Renderer = New clsMyToolStripRenderer
        CType(ToolStripMain.Renderer, ToolStripProfessionalRenderer).RoundedEdges = False
        ' The strip starts with the dark scheme; SetColorScheme(True) switches it to the light
        ' one.
        CType(ToolStripMain.Renderer, clsMyToolStripRenderer).LightColorScheme = False


        ' These drop-downs open upward, which suits a toolstrip placed at the bottom of a video
        ' area.
        btnAudioChannel.DropDownDirection = ToolStripDropDownDirection.AboveRight
        btnPlaybackSpeed.DropDownDirection = ToolStripDropDownDirection.AboveRight
        btnAudioStreams.DropDownDirection = ToolStripDropDownDirection.AboveRight

        ' Releases any mouse capture held by the strip; the click handlers below repeat this
        ' before raising events to the host.
        ToolStripMain.Capture = False
    End Sub

#Region "ValidationHandler"
    ''' <summary>
    ''' WndProc
    ''' </summary>
    ''' <param name="m"></param>
    ''' <remarks></remarks>
    ''' 

    <SecurityPermission(SecurityAction.LinkDemand, Flags:=SecurityPermissionFlag.UnmanagedCode)>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        ' The two messages handled in this procedure will happen 
        ' only if your component needs to respond when the focus
        ' moves among the internal controls.

        Dim WM_SETFOCUS As Integer = 7
        ' 528 is 0x210, WM_PARENTNOTIFY; together with WM_SETFOCUS (7) it lets the control raise
        ' Enter itself.
        Dim WM_PARENTNOTIFY As Integer = 528

        If m.Msg = WM_SETFOCUS Then
            ' The client area of this control receives the focus.
            OnEnter(New EventArgs())

        ElseIf m.Msg = WM_PARENTNOTIFY Then
            ' This message will occur only if
            ' the UserControl constituent controls
            ' do not have a parent to notify. 

            Select Case m.WParam.ToInt32
                ' &H201 and &H204 are WM_LBUTTONDOWN and WM_RBUTTONDOWN, so a mouse press on a
                ' child raises Enter, but only while focus is still outside the control.
                Case &H201, &H204
                    If Not ContainsFocus Then
                        OnEnter(New EventArgs())
                    End If
            End Select

        Else
            ' WM_DESTROY. The control disposes itself when its window is destroyed, but not while
            ' the window is only being recreated; the guard also stops a second Dispose.
            If m.Msg = 2 Then
                If Not IsDisposed AndAlso Not Disposing AndAlso Not RecreatingHandle Then
                    Dispose()
                    GC.Collect()
                End If
            End If
        End If

        ' Every message, handled or not, still goes to the base procedure afterwards; for
        ' WM_DESTROY this happens after Dispose has already run.
        MyBase.WndProc(m)

    End Sub

    ''' <summary>
    ''' ControlAdded
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' 

    Private Sub InteropUserControl_ControlAdded(sender As Object, e As ControlEventArgs) Handles MyBase.ControlAdded
        ' Ensure that all current and future child controls run ValidationHandler
        Call ActiveXControlHelpers.WireUpHandlers(e.Control, AddressOf ValidationHandler)
    End Sub

    ''' <summary>
    ''' ValidationHandler
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' 

    Friend Sub ValidationHandler(ByVal sender As Object, ByVal e As EventArgs)
        Dim args As CancelEventArgs

        ' If the control contains the focus, then only the focus change 
        ' is happening within the UserControl. That will not trigger the 
        ' Leave Event on the UserControl.
        If ContainsFocus Then
            ' Leaving early means a move between two children of this control raises neither Leave
            ' nor the validation events.
            Exit Sub
        End If

        ' This is the point at which the focus is leaving 
        ' the UserControl. The Leave event should be raised.
        ' Since the UserControl isn't raising the Validating and 
        ' Validated events, the constituent controls should be 
        ' checked for the same.

        OnLeave(e)

        ' Raise the Validating event if the control is being validated
        If CausesValidation() Then
            args = New CancelEventArgs
            OnValidating(args)

            ' When a Validating handler sets Cancel, focus is pushed back onto the active child,
            ' and Validated is not raised.
            If args.Cancel Then
                ' Ensure that the focus gets to a control inside that UserControl
                ' therefore the entire control is treated as "still in focus"
                If ActiveControl IsNot Nothing Then ActiveControl.Focus()
            Else
                ' Raise the Validated event as nothing canceled the Validating event
                OnValidated(e)
            End If
        End If
    End Sub
#End Region

#Region "Toolstrip Stuff"

    Public Sub AddMenuItem(ByVal menuItemName As String)
        ' The item's Name is set to its text, so RemoveMenuItem and the OpenDropDownClicked event
        ' can refer to it by the same string.
        Dim newMenuItem As New ToolStripMenuItem(menuItemName)
        cmOpen.Items.Add(newMenuItem)
        newMenuItem.Name = menuItemName
    End Sub

    Public Sub RemoveMenuItem(ByVal menuItemName As String)
        Try
            ' Items are matched on Name, not on Text; any exception during the loop is swallowed,
            ' so the call never fails toward the COM caller.
            For Each item As ToolStripItem In cmOpen.Items
                If item.Name = menuItemName Then
                    cmOpen.Items.Remove(item)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    Public Sub ClearRecentVideoFiles()
        ' Deletes from the end down to RECENT_VIDEOS_START_INDEX so the lower indexes stay valid.
        ' With 15 items it removes indexes 14, 13 and 12 and leaves 12; with 12 or fewer items the
        ' loop does not run.
        For i As Integer = cmOpen.Items.Count - 1 To RECENT_VIDEOS_START_INDEX Step -1
            cmOpen.Items.RemoveAt(i)
        Next
    End Sub

    Public Sub RemoveMenuItemByIndex(index As Integer)
        ' An index outside the cmOpen item range throws ArgumentOutOfRangeException.
        cmOpen.Items.RemoveAt(index)
    End Sub

    Public Sub AddAudioChannel(ByVal menuItemName As String)
        Dim newMenuItem As New ToolStripMenuItem(menuItemName)
        cmAudioStream.Items.Add(newMenuItem)
        ' As in AddMenuItem, the name equals the text, which is the string AudioDropDownClicked
        ' later reports.
        newMenuItem.Name = menuItemName
    End Sub

    Public Sub RemoveAudioChannel(ByVal menuItemName As String)
        Try
            For Each item As ToolStripItem In cmAudioStream.Items
                If item.Name = menuItemName Then
                    cmAudioStream.Items.Remove(item)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    Public Sub ClearAudioChannels()
        ' Removes every item, unlike ClearRecentVideoFiles, which keeps a fixed leading block.
        cmAudioStream.Items.Clear()
    End Sub

    Public Sub ButtonsDisableAll(Optional includeOpen As Boolean = False)
        For Each item In ToolStripMain.Items
            ' Separators are skipped; every other item type on the strip, drop-down and split
            ' buttons included, is disabled.
            If item.GetType IsNot GetType(System.Windows.Forms.ToolStripSeparator) Then
                item.Enabled = False
            End If
        Next

        ' With the default False, btnOpen is enabled again after the loop so the user can still
        ' open a file; passing True leaves it disabled as well.
        If includeOpen = False Then
            btnOpen.Enabled = True
        End If
    End Sub

    Public Sub ButtonsEnableAll()
        For Each item In ToolStripMain.Items
            If item.GetType IsNot GetType(System.Windows.Forms.ToolStripSeparator) Then
                item.Enabled = True
            End If
        Next
    End Sub

    Public Sub CloseBtnOpenDropDown()
        cmOpen.Close()
    End Sub

    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    <System.ComponentModel.Browsable(False)>
    Property ButtonEnabled(buttonName As String) As Boolean
        Get
            ' The string indexer matches item Name; for an unknown name it returns Nothing and
            ' this access throws.
            Return ToolStripMain.Items(buttonName).Enabled
        End Get
        Set(value As Boolean)
            ToolStripMain.Items(buttonName).Enabled = value
        End Set
    End Property

    Property ButtonChecked(buttonName As String) As Boolean
        Get
            ' Only items whose exact type is ToolStripButton are searched. When no name matches,
            ' the getter ends without a Return and so yields False.
            For Each item In ToolStripMain.Items()
                If item.GetType Is GetType(System.Windows.Forms.ToolStripButton) Then
                    If item.Name = buttonName Then
                        Return item.Checked
                    End If
                End If
            Next
        End Get
        Set(value As Boolean)
            ' Every matching ToolStripButton is set, so duplicate names all change together; an
            ' unknown name changes nothing.
            For Each item In ToolStripMain.Items()
                If item.GetType Is GetType(System.Windows.Forms.ToolStripButton) Then
                    If item.Name = buttonName Then
                        item.Checked = value
                    End If
                End If
            Next
        End Set
    End Property

    Public Property OpenButtonToolTip() As String
        Get
            Return btnOpen.ToolTipText
        End Get
        Set(ByVal value As String)
            btnOpen.ToolTipText = value
        End Set
    End Property

    Public ReadOnly Property OpenDropDownItemsCount() As Integer
        Get
            ' The count includes the fixed entries below RECENT_VIDEOS_START_INDEX as well as any
            ' recent files.
            Return cmOpen.Items.Count
        End Get
    End Property


    Public Property ToolStripBackgroundColor() As Integer
        Get
            Return ActiveXControlHelpers.GetOleColorFromColor(ToolStripMain.BackColor)
        End Get
        Set(ByVal Value As Integer)
            ToolStripMain.BackColor = ActiveXControlHelpers.GetColorFromOleColor(Value)
        End Set
    End Property

    ''' <summary>
    ''' Position in cmOpen of the first recent-file entry; ClearRecentVideoFiles removes everything
    ''' from here on.
    ''' </summary>
    Const RECENT_VIDEOS_START_INDEX As Integer = 12

    Public Event ButtonClicked(ByVal ButtonName As String)
    Public Event OpenButtonClicked()
    Public Event OpenDropDownClicked(ByVal ButtonName As String, ByVal index As Integer)
    Public Event AudioDropDownClicked(ByVal ButtonName As String, ByVal index As Integer)
    Public Event PlayBackSpeedChange(ByVal NewSpeed As Integer)
    Public Event AudioChannelChange(ByVal Channel As Integer)

    Private Sub ToolStripMain_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStripMain.ItemClicked
        ' The check is on the exact type, so split and drop-down buttons, which have their own
        ' handlers below, do not raise ButtonClicked.
        If e.ClickedItem.GetType Is GetType(System.Windows.Forms.ToolStripButton) Then
            ToolStripMain.Capture = False
            RaiseEvent ButtonClicked(e.ClickedItem.Name)
        End If
    End Sub

    Private Sub btnOpen_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpen.ButtonClick
        ToolStripMain.Capture = False
        RaiseEvent OpenButtonClicked()
    End Sub

    Private Sub btnOpen_DropDownItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles cmOpen.ItemClicked
        ' The index is the item's position in the whole cmOpen list, fixed entries included, so
        ' hosts can compare it with RECENT_VIDEOS_START_INDEX.
        Dim index As Integer = cmOpen.Items.IndexOf(e.ClickedItem)
        Try
            ToolStripMain.Capture = False
            ' Exceptions thrown by the host's event handlers are swallowed here, so they do not
            ' reach the menu's click handling.
            RaiseEvent OpenDropDownClicked(e.ClickedItem.Name, index)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAudioStreams_DropDownItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles cmAudioStream.ItemClicked
        Dim thisMenuItem As ToolStripMenuItem
        ' Every item is cast to ToolStripMenuItem, which holds only while items come from
        ' AddAudioChannel. Only the picked item is checked, even when names repeat.
        For Each thisMenuItem In cmAudioStream.Items
            If thisMenuItem IsNot e.ClickedItem Then
                thisMenuItem.CheckState = CheckState.Unchecked
            Else
                ' Only the clicked item is checked, which makes the list act like a single-choice
                ' list.
                thisMenuItem.CheckState = CheckState.Checked

            End If
        Next
        Dim index As Integer = cmAudioStream.Items.IndexOf(e.ClickedItem)
        Try
            RaiseEvent AudioDropDownClicked(e.ClickedItem.Name, index)
            ' Lets pending window messages run after the host has handled the event, before this
            ' handler returns.
            Application.DoEvents()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnPlaybackSpeed_DropDownItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles cmPlayback.ItemClicked
        ' Drops the last character of the item text, so an item text of "150%" shows "150" on the
        ' button and raises 150. A remainder that is not numeric fails the conversion to the
        ' Integer parameter.
        Dim Value As String = e.ClickedItem.Text.Substring(0, e.ClickedItem.Text.Length - 1)
        btnPlaybackSpeed.Text = Value
        RaiseEvent PlayBackSpeedChange(Value)
    End Sub

    Public Sub SetPlaybackSpeed(NewSpeed As String)
        ' Only the label changes; no PlayBackSpeedChange event is raised.
        btnPlaybackSpeed.Text = NewSpeed
    End Sub

    Public Sub SetAudioChannel(Channel As Integer)
        ' The codes match those raised by the menu handlers below: 0 is stereo "LR", 1 is left
        ' "L", 2 is right "R". Any other value leaves the label unchanged.
        Select Case Channel
            Case 0
                btnAudioChannel.Text = "LR"
            Case 1
                btnAudioChannel.Text = "L"
            Case 2
                btnAudioChannel.Text = "R"
        End Select
    End Sub

    Private Sub LeftChannelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftChannelToolStripMenuItem.Click
        btnAudioChannel.Text = "L"
        ' The label is updated here before the event is raised, so the host does not need to call
        ' SetAudioChannel afterwards.
        RaiseEvent AudioChannelChange(1)
    End Sub

    Private Sub RightChannelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightChannelToolStripMenuItem.Click
        btnAudioChannel.Text = "R"
        RaiseEvent AudioChannelChange(2)
    End Sub

    Private Sub StereoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StereoToolStripMenuItem.Click
        btnAudioChannel.Text = "LR"
        RaiseEvent AudioChannelChange(0)
    End Sub

    Public Sub SetColorScheme(light As Boolean)
        'light = True: light theme; light = False: dark theme
        CType(ToolStripMain.Renderer, clsMyToolStripRenderer).LightColorScheme = light
        ' Refresh makes the strip repaint right away with the new renderer colours.
        ToolStripMain.Refresh()
    End Sub

    Public Sub SwitchImages(useBlue As Boolean, Optional flat As Boolean = False)
        ' useBlue takes priority: when it is True, flat is ignored. Otherwise flat chooses between
        ' the flat and the non-flat icon sets.
        If useBlue Then
            play.Image = My.Resources.play_normal
            pause.Image = My.Resources.pause_normal
            rewind.Image = My.Resources.rewind_normal
            frameback.Image = My.Resources.frame_backward_normal
            frameforward.Image = My.Resources.frame_forward_normal
            forward.Image = My.Resources.forward_normal
            lastshotcut.Image = My.Resources.start_normal
            nextshotcut.Image = My.Resources.end_normal
            incue.Image = My.Resources.in_normal
            outcue.Image = My.Resources.out_normal
            offset.Image = My.Resources.sync_normal
            btnAudioStreams.Image = My.Resources.audio
            btnAudioChannel.Image = My.Resources.base_normal
            btnPlaybackSpeed.Image = My.Resources.base_normal
            btnOpaque.Image = My.Resources.box_normal
            btnOpen.Image = My.Resources.myFolder
        ElseIf (Not flat) Then
            play.Image = My.Resources.play
            pause.Image = My.Resources.pause
            rewind.Image = My.Resources.rewind
            frameback.Image = My.Resources.frame_back
            frameforward.Image = My.Resources.frame_forward
            forward.Image = My.Resources.fast_forward
            lastshotcut.Image = My.Resources.start
            nextshotcut.Image = My.Resources._end
            incue.Image = My.Resources.in_mono
            outcue.Image = My.Resources.out_mono
            offset.Image = My.Resources.clock2
            btnAudioStreams.Image = My.Resources.audio_flat
            btnAudioChannel.Image = My.Resources.template
            btnPlaybackSpeed.Image = My.Resources.template
            btnOpaque.Image = My.Resources.opaque3
            btnOpen.Image = My.Resources.open
        Else
            play.Image = My.Resources.play_flat
            pause.Image = My.Resources.pause_flat
            rewind.Image = My.Resources.rewind_flat
            frameback.Image = My.Resources.frame_back_flat
            frameforward.Image = My.Resources.frame_forward_flat
            forward.Image = My.Resources.fast_forward_flat
            lastshotcut.Image = My.Resources.start_flat
            nextshotcut.Image = My.Resources.end_flat
            incue.Image = My.Resources.in_mono_flat
            outcue.Image = My.Resources.out_mono_flat
            offset.Image = My.Resources.clock_flat
            btnAudioStreams.Image = My.Resources.audio_flat
            btnAudioChannel.Image = My.Resources.template_flat
            btnPlaybackSpeed.Image = My.Resources.template_flat
            btnOpaque.Image = My.Resources.abc_flat
            btnOpen.Image = My.Resources.open_flat
        End If
    End Sub

    Private Sub btnAudioChannel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnAudioChannel.MouseDown
        Dim drawLocation = New Point(btnAudioChannel.Bounds.X, btnAudioChannel.Bounds.Y)
        Dim screenLocation = ToolStripMain.PointToScreen(drawLocation)
        ' The menu is anchored at the button's top-left corner in screen coordinates and opens
        ' upward, matching the DropDownDirection set in the constructor.
        cmAudioChannel.Show(screenLocation, ToolStripDropDownDirection.AboveRight)
    End Sub

    Private Sub btnPlaybackSpeed_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPlaybackSpeed.MouseDown
        Dim drawLocation = New Point(btnPlaybackSpeed.Bounds.X, btnPlaybackSpeed.Bounds.Y)
        Dim screenLocation = ToolStripMain.PointToScreen(drawLocation)
        cmPlayback.Show(screenLocation, ToolStripDropDownDirection.AboveRight)
    End Sub

    Private Sub btnOpen_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnOpen.MouseDown
        'e.X is relative to the top, left corner of the button which = 0
        'As the ToolStripMain height and the button height are the same, e.y will always be = 0
        'Therefore, we can make use of the simple following if statement:

        If (e.X > btnOpen.ButtonBounds.Width) Then
            Dim drawLocation = New Point(btnOpen.Bounds.X, btnOpen.Bounds.Y)
            Dim screenLocation = ToolStripMain.PointToScreen(drawLocation)
            ' Unlike the other menus, cmOpen opens below the button: its top is placed at the
            ' button's bottom edge minus one pixel.
            cmOpen.Show(screenLocation.X, screenLocation.Y + btnOpen.Bounds.Height - 1)
        End If
    End Sub

    Private Sub btnAudioStreams_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnAudioStreams.MouseDown
        Dim drawLocation = New Point(btnAudioStreams.Bounds.X, btnAudioStreams.Bounds.Y)
        Dim screenLocation = ToolStripMain.PointToScreen(drawLocation)
        ' Opens the audio-stream list upward from the button's top-left corner, like the channel
        ' and speed menus.
        cmAudioStream.Show(screenLocation, ToolStripDropDownDirection.AboveRight)
    End Sub

#End Region

End Class

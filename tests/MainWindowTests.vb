' Checks the main window by raising the events that a user's actions raise. Click fires a
' control's Click, so whatever handler is attached runs, while Handle calls a named handler
' directly. The tests cover the screen chooser, the About panel, the restore menus that switch
' node loads, and hover help.
Imports Project1

''' <summary>The main window's chooser, About, restore menus and hover help.</summary>
<Collection("Program")>
Public Class MainWindowTests
    Private ReadOnly Program As ProgramFixture

    Public Sub New(ByVal program As ProgramFixture)
        Me.Program = program
    End Sub

    ''' <summary>
    ''' Every use returns the shared default instance, so all tests here act on the one main window
    ''' the fixture started.
    ''' </summary>
    Private Shared ReadOnly Property Main() As PMACSmain
        Get
            Return PMACSmain.DefInstance
        End Get
    End Property

    <Fact>
    Public Sub ConfirmOpensTheChosenScreenAndHidesTheChooser()
        ' Keys and values are functions, so each form and button is fetched from DefInstance only
        ' when the loop needs it.
        Dim choices As New Dictionary(Of Func(Of RadioButton), Func(Of Form)) From {
            {Function() Main.ExtLoad, Function() PMACSextload.DefInstance},
            {Function() Main.IntLoad, Function() PMACSintload.DefInstance},
            {Function() Main.IntLoad48, Function() PMACS48Vintload.DefInstance},
            {Function() Main.IntLoad12, Function() PMACS12Vintload.DefInstance},
            {Function() Main.IntLoad5, Function() PMACS5Vintload.DefInstance},
            {Function() Main.EngSensor, Function() PMACSengsensor.DefInstance}}
        For Each choice As KeyValuePair(Of Func(Of RadioButton), Func(Of Form)) In choices
            ' Hiding the target first means that its Visible after Confirm can only come from
            ' Confirm.
            UI.Run(Sub() choice.Value.Invoke().Hide())
            ' Clicking SciNode must show the chooser panel before a choice is made.
            UI.Click(Main.SciNode)
            Assert.True(UI.Run(Function() Main.OpenSciNode.Visible))
            UI.Run(Sub() choice.Key.Invoke().Checked = True)
            UI.Click(Main.confirm)
            Assert.True(UI.Run(Function() choice.Value.Invoke().Visible))
            Assert.False(UI.Run(Function() Main.OpenSciNode.Visible))
        Next
    End Sub

    <Fact>
    Public Sub AboutItemsShowTheirTextInTheHelpPanel()
        UI.Handle(Main, "mnuAboutMars_Click")
        Assert.True(UI.Run(Function() Main.MenuHelp.Visible))
        Assert.StartsWith("MARS is", UI.Run(Function() Main.MenuHelpContent.Text))
        UI.Handle(Main, "mnuAboutPMACS_Click")
        Assert.StartsWith("PMACS is", UI.Run(Function() Main.MenuHelpContent.Text))
    End Sub

    <Fact>
    Public Sub RestoreMenusSwitchTheNodesLoads()
        ' Both loads are set before the menus run, so a Switch of 0 afterwards can only come from
        ' the menu handlers.
        Program.Server.Node.SetLoad("/1/external/5/v400", 1, 0, Nothing)
        Program.Server.Node.SetLoad("/1/internal/9", 1, 0, Nothing)
        UI.Handle(Main, "mnuDisconnectExtLoad_Click")
        Assert.Equal(0, Program.Server.Node.FindLoad("/1/external/5/v400").Switch)
        UI.Handle(Main, "mnuDisconnectIntLoad_Click")
        Assert.Equal(0, Program.Server.Node.FindLoad("/1/internal/9").Switch)
        ' internal/16 keeps Switch 1, so the internal disconnect does not switch every internal
        ' load.
        Assert.Equal(1, Program.Server.Node.FindLoad("/1/internal/16").Switch)
    End Sub

    <Fact>
    Public Sub HoverHelpCoversBothValueBoxes()
        ' OnMouseMove is protected, so it is called by reflection on the form thread at point (5,
        ' 5), inside the box.
        Dim hover = Sub(box As Control) UI.Run(Sub() GetType(Control).GetMethod("OnMouseMove", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(box, New Object() {New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0)}))
        hover(Main.Panel1)
        Assert.StartsWith("This is the Shore Station voltage and current Display.", UI.Run(Function() Main.HelpContent.Text))
        hover(Main.Panel2)
        Assert.StartsWith("This is the Science Node voltage and current Display.", UI.Run(Function() Main.HelpContent.Text))
    End Sub
End Class

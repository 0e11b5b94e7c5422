Imports log4net

Public Class HousekeepingTests

    ''' <summary>Keeps what the program logs while the test runs.</summary>
    Private Shared Function LogMessages(action As Action) As List(Of String)
        ' BasicConfigurator attaches the MemoryAppender to the root logger, so every event logged
        ' while the action runs is kept in memory. The rendered messages are read before the
        ' Finally block detaches the appender.
        Dim memory As New Appender.MemoryAppender
        Config.BasicConfigurator.Configure(memory)
        Try
            action()
            Return memory.GetEvents().Select(Function(e) e.RenderedMessage).ToList()
        Finally
            ' BasicConfigurator adds an appender instead of replacing one, so without this removal
            ' each call would leave another appender collecting events in later tests.
            CType(LogManager.GetRepository(), Repository.Hierarchy.Hierarchy).Root.RemoveAppender(memory)
        End Try
    End Function

    <Fact>
    Public Sub About_ShowsTheProgramsInformation()
        CreateWithOptions()
        Using main As Main = ShowMain()
            main.AboutToolStripMenuItem.PerformClick()
            Dim about As AboutZALRALIA = Opened(Of AboutZALRALIA)()
            Assert.Equal({"About SelriRel", "IMS", "Version 1.1.5.0", "Copyright © DravaNex", "DravaNex", "Inventory and order management"},
                         {about.Text, about.LabelProductName.Text, about.LabelVersion.Text, about.LabelCopyright.Text, about.LabelCompanyName.Text, about.TextBoxDescription.Text})
            ' OK must close and dispose the About box, not just hide it.
            about.OKButton.PerformClick()
            Assert.True(about.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub CheckForUpdates_OutsideClickOnce_OnlyLogs()
        CreateWithOptions()
        Using main As Main = ShowMain(), boxes As New MessageBoxes
            ' When the program is not network deployed, the click only writes this one log line.
            ' DoEvents then gives the MessageBoxes timer a chance to catch any box shown late, and
            ' none may appear.
            Dim logged = LogMessages(Sub() main.CheckForUpdatesToolStripMenuItem.PerformClick())
            Assert.Equal({"Application is not network deployed but check for updates button was pressed."}, logged)
            Application.DoEvents()
            Assert.Empty(boxes.Texts)
        End Using
    End Sub

    <Theory>
    <InlineData(1000, 900, 1000, 900)>
    <InlineData(1200, 800, 1200, 800)>
    Public Sub Start_RestoresASavedSizeThatDiffersInOneDimension(savedWidth As Integer, savedHeight As Integer, width As Integer, height As Integer)
        CreateWithOptions()
        ' The saved size is stored with a Normal window state, and Main must open at exactly that
        ' size.
        SelriRel.My.MySettings.Default.Size = New Drawing.Size(savedWidth, savedHeight)
        SelriRel.My.MySettings.Default.WindowState = FormWindowState.Normal
        Using main As Main = ShowMain()
            Assert.Equal(New Drawing.Size(width, height), main.Size)
        End Using
    End Sub

    <Fact>
    Public Sub Home_HidesThePanels()
        CreateWithOptions()
        Using main As Main = ShowMain()
            main.ProcessToolStripMenuItem.PerformClick()
            Assert.True(main.pnlProcess.Visible)
            main.HomeToolStripMenuItem.PerformClick()
            Assert.False(main.pnlProcess.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub FatalError_IsLoggedAndEndsTheProgram()
        Dim args As New ApplicationServices.UnhandledExceptionEventArgs(False, New InvalidOperationException("boom"))
        Using boxes As New MessageBoxes
            ' The handler is not public, so it is invoked by reflection with a null sender. The
            ' args start with ExitApplication False, so a True afterwards shows that the handler
            ' set it.
            Dim logged = LogMessages(Sub() CallHidden(New SelriRel.My.MyApplication, GetType(SelriRel.My.MyApplication), "MyApplication_UnhandledException", Nothing, args))
            Assert.Contains("System.InvalidOperationException: boom", logged.Single())
            Assert.Equal({"Fatal error encountered. Application will now exit"}, boxes.Texts)
        End Using
        ' This is checked after the MessageBoxes instance is disposed, because the fatal-error box
        ' has to be answered before the handler returns.
        Assert.True(args.ExitApplication)
    End Sub

End Class

''' <summary>
''' Tests the version dialog with xUnit: loading fills its labels and picture, starting the program
''' shows it modally until OK is clicked and keeps the shared instance usable, and clicking the web
''' link marks it visited and hides the dialog. ShowDialogAndThen drives each modal showing by
''' running the test's action from a timer tick inside the dialog's message loop, then closing the
''' dialog itself if the action did not.
''' </summary>
Public Class VersionDialogTests

    Private Const WM_LBUTTONDOWN As Integer = &H201
    Private Const WM_LBUTTONUP As Integer = &H202

    ''' <summary>
    ''' Runs show, which shows the dialog modally, and once the dialog is up runs the action on it, as a user would click.
    ''' Returns False when the dialog was still shown after the action, and had to be closed here.
    ''' </summary>
    Private Shared Function ShowDialogAndThen(ByVal dialog As fVersionInfo, ByVal show As Action, ByVal action As Action(Of fVersionInfo)) As Boolean
        Dim closedByAction As Boolean = True
        ' Started before show because show blocks in the modal loop; the tick, 200 ms later, is
        ' handled inside that loop once the dialog is up.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   ' Stopped first so the action runs only once.
                                   timer.Stop()
                                   Try
                                       action(dialog)
                                   Finally
                                       ' Closing here, even when the action throws, lets show
                                       ' return, so the test cannot hang.
                                       If dialog.Visible Then
                                           closedByAction = False
                                           dialog.Close()
                                       End If
                                   End Try
                               End Sub
        timer.Start()
        show()
        timer.Dispose()
        Return closedByAction
    End Function

    <Fact>
    Public Sub Load_FillsLabelsFromAssemblyInformationAndIcon()
        Dim program As Assembly = GetType(fVersionInfo).Assembly
        Using dialog As New fVersionInfo
            dialog.Show()
            Assert.Equal(program.GetCustomAttribute(Of AssemblyProductAttribute).Product, dialog.lAppName.Text)
            Assert.Equal("Version " & program.GetName.Version.ToString, dialog.lVersion.Text)
            Assert.Equal(program.GetCustomAttribute(Of AssemblyCopyrightAttribute).Copyright, dialog.lCopyright.Text)
            Assert.StartsWith("https://", dialog.lWebsite.Text)
            Assert.Equal(New System.Drawing.Size(32, 32), dialog.PictureBox1.Image.Size)
        End Using
    End Sub

    <Fact>
    Public Sub Start_ShowsDialogUntilOkAndKeepsItForTheNextShowing()
        Dim wasModal As Boolean
        Dim main As MethodInfo = GetType(fVersionInfo).Assembly.EntryPoint
        Dim dialog As fVersionInfo = Global.TenKeyMouse.My.MyProject.Forms.fVersionInfo
        ' The entry point's startup handler shows the shared dialog modally and cancels the rest
        ' of startup, so Invoke returns once the dialog closes.
        Assert.True(ShowDialogAndThen(dialog, Sub() main.Invoke(Nothing, New Object() {New String() {}}),
                                      Sub(shown)
                                          wasModal = shown.Modal
                                          shown.bOK.PerformClick()
                                      End Sub))
        Assert.True(wasModal)
        ' Closing a modal dialog hides it without disposing it, so the same shared instance can be
        ' shown again below.
        Assert.False(dialog.IsDisposed)
        Assert.Same(dialog, Global.TenKeyMouse.My.MyProject.Forms.fVersionInfo)
        Assert.True(ShowDialogAndThen(dialog, Sub() dialog.ShowDialog(), Sub(shown) shown.bOK.PerformClick()))
    End Sub

    <Fact>
    Public Sub LinkClick_MarksLinkVisitedAndHidesDialog()
        Dim wndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic)
        Using dialog As New fVersionInfo
            Assert.True(ShowDialogAndThen(dialog, Sub() dialog.ShowDialog(),
                                          Sub(shown)
                                              Dim link As LinkLabel = shown.lWebsite
                                              ' lParam holds y in the high word and x in the low
                                              ' word, here the link's centre: a 100x20 link gives
                                              ' (10 << 16) Or 50 = 655410.
                                              Dim point As New IntPtr((link.Height \ 2) << 16 Or (link.Width \ 2))
                                              ' WndProc is protected, hence reflection; wParam 1
                                              ' marks the left button as held.
                                              wndProc.Invoke(link, New Object() {Message.Create(link.Handle, WM_LBUTTONDOWN, New IntPtr(1), point)})
                                              Try
                                                  wndProc.Invoke(link, New Object() {Message.Create(link.Handle, WM_LBUTTONUP, IntPtr.Zero, point)})
                                              Catch ex As TargetInvocationException When TypeOf ex.InnerException Is Win32Exception
                                                  ' Mono's launcher can't open a web address; the dialog's own part is what is checked.
                                              End Try
                                          End Sub))
            Assert.True(dialog.lWebsite.LinkVisited)
        End Using
    End Sub

End Class

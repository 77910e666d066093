<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each job is started as a user starts it: from Form1's own menu item, on a Form1 made as the
' program's Sub Main makes it.
Public Class MenuTests

    ''' <summary>
    ''' Builds and shows a Form1 without starting a message loop, so each test can drive the menu
    ''' clicks directly and must close every window itself.
    ''' </summary>
    Private Shared Function StartedForm1() As esx.Form1
        Dim main As New esx.Form1()
        main.Show()
        Return main
    End Function

    Private Shared Function Open(Of T As Form)() As List(Of T)
        ' Application.OpenForms holds only the forms that are currently open, so a closed window
        ' drops out of the result.
        Return Application.OpenForms.OfType(Of T)().ToList()
    End Function

    Private Shared Sub CloseAll()
        ' The list is copied first because closing a form removes it from Application.OpenForms
        ' while the loop is still running.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>
    ''' Searches the whole control tree depth first and yields each match before its descendants, so
    ''' controls nested inside panels are found too.
    ''' </summary>
    Private Shared Function FindControls(Of T As Control)(parent As Control) As IEnumerable(Of T)
        Return parent.Controls.Cast(Of Control)().SelectMany(
            Function(c) If(TypeOf c Is T, {DirectCast(c, T)}, {}).Concat(FindControls(Of T)(c)))
    End Function

    <Fact>
    Public Sub StartShowsMainWindowWithItsResourcesAndMenus()
        Dim main = StartedForm1()
        Try
            Assert.Equal("Emulation Station X 0.9.7", main.Text)
            Assert.NotNull(main.BackgroundImage)
            Assert.NotNull(main.Icon)
            Assert.Equal({"ESX", "Configuration", "About"},
                         main.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
        Finally
            CloseAll()
        End Try
    End Sub

    Private Shared Sub AssertNewWindowOnEachClick(Of T As Form)(item As Func(Of esx.Form1, ToolStripMenuItem), title As String)
        Dim main = StartedForm1()
        Try
            ' Two clicks followed by two distinct open windows show that each click creates a new
            ' form instead of reusing the default instance.
            item(main).PerformClick()
            item(main).PerformClick()
            Dim windows = Open(Of T)()
            Assert.Equal(2, windows.Count)
            Assert.NotSame(windows(0), windows(1))
            Assert.All(windows, Sub(w) Assert.Equal(title, w.Text))
        Finally
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub GraphicsPluginOpensANewForm2OnEachClick()
        AssertNewWindowOnEachClick(Of esx.Form2)(Function(m) m.PluginToolStripMenuItem, "ESX - Graphics Plugin")
    End Sub

    <Fact>
    Public Sub BootWithoutXmbOpensANewForm3OnEachClick()
        AssertNewWindowOnEachClick(Of esx.Form3)(Function(m) m.BootDVDBDROOMNoXMBToolStripMenuItem, "ESX - Boot")
    End Sub

    ' Under Mono the open dialog is a Form in Application.OpenForms; a timer started before the
    ' click answers it from inside its modal loop.
    Private Shared Sub PickFromIsoDialog(main As esx.Form1, fileName As String, seen As List(Of String))
        ' The PerformClick below does not return until the modal dialog closes, so this timer's
        ' Tick runs inside that modal loop and answers the dialog.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                ' Ticks that arrive before the dialog appears return at once, and stopping the
                ' timer once the dialog is found means it is answered only once.
                Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = "Open File Dialog")
                If dialog Is Nothing Then Return
                timer.Stop()
                Dim types = FindControls(Of ComboBox)(dialog).First(Function(c) c.Items.Contains("ISO Image (*.iso*)"))
                ' Records every offered file type and then the selected one. For this dialog that
                ' gives Bin, ISO, ISO.
                seen.AddRange(types.Items.Cast(Of Object)().Select(Function(i) i.ToString()))
                seen.Add(types.SelectedItem.ToString())
                ' A Nothing name cancels the dialog, and any other name is typed into the focused
                ' control and accepted.
                If fileName Is Nothing Then
                    dialog.CancelButton.PerformClick()
                Else
                    dialog.ActiveControl.Text = fileName
                    dialog.AcceptButton.PerformClick()
                End If
            End Sub
        timer.Start()
        main.BootFromISOToolStripMenuItem.PerformClick()
        ' This runs only after the dialog has closed and the click has returned.
        timer.Dispose()
    End Sub

    <Fact>
    Public Sub BootFromIsoShowsTheOneDefaultForm3WithThePickedImageOnOpenAndNoneOnCancel()
        Dim image = IO.Path.Combine(IO.Path.GetTempPath(), "esx-first.iso")
        Dim other = IO.Path.Combine(IO.Path.GetTempPath(), "esx-second.iso")
        ' Empty files make each picked path name a real file, and both are deleted in Finally.
        IO.File.WriteAllText(image, "")
        IO.File.WriteAllText(other, "")
        Dim main = StartedForm1()
        Try
            Dim seen As New List(Of String)
            PickFromIsoDialog(main, image, seen)
            Assert.Equal({"Bin Image (*.bin*)", "ISO Image (*.iso*)", "ISO Image (*.iso*)"}, seen)
            Dim boot = Assert.Single(Open(Of esx.Form3)())
            Assert.Equal(image, boot.FileName)
            ' A second pick must reuse the open Form3 and only replace its FileName.
            PickFromIsoDialog(main, other, seen)
            Assert.Same(boot, Assert.Single(Open(Of esx.Form3)()))
            Assert.Equal(other, boot.FileName)
            boot.Close()
            ' With the window closed, a cancelled pick must leave no Form3 open.
            PickFromIsoDialog(main, Nothing, seen)
            Assert.Empty(Open(Of esx.Form3)())
        Finally
            CloseAll()
            IO.File.Delete(image)
            IO.File.Delete(other)
        End Try
    End Sub

    <Fact>
    Public Sub ControllerOpensTheDefaultForm4WithItsMapping()
        Dim main = StartedForm1()
        Try
            main.ControllerToolStripMenuItem1.PerformClick()
            ' Checks the default Form4's tabs, its image and its preset mapping values.
            Dim controller = Assert.Single(Open(Of esx.Form4)())
            Assert.Equal("ESX - Controller Configuration", controller.Text)
            Assert.Equal({"Player 1", "Player 2"},
                         controller.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text))
            Assert.NotNull(controller.PictureBox1.BackgroundImage)
            Assert.Equal("R1 -  Joy [6]", controller.MaskedTextBox1.Text)
            Assert.Equal("USB Vibration Joystick", controller.ComboBox1.SelectedItem)
            Assert.Equal("Yes", controller.ComboBox2.SelectedItem)
            ' Unlike the Graphics Plugin and no-XMB items, a second click must bring back the same
            ' Form4 instance.
            main.ControllerToolStripMenuItem1.PerformClick()
            Assert.Same(controller, Assert.Single(Open(Of esx.Form4)()))
        Finally
            CloseAll()
        End Try
    End Sub
End Class

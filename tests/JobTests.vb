' WinForms under Mono wants one UI thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests a login window with three role buttons, the dialog each button opens, and a dataset
''' class's XML round trip and clone. The window tests queue their checks with WhenIdle and then
''' start a message loop with Application.Run or TypeLogin.Main; the queued action fires once the
''' window is shown and closes it so the loop returns. OpenEachRole nests a second WhenIdle before
''' each click, because a modal dialog runs its own loop and only that loop's idle can reach the
''' dialog. The shared lists are filled inside these callbacks and read after the loop ends.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Controls are looked up by these names, and results are compared in this order to Drivers,
    ''' Mechanics, Warehouse.
    ''' </summary>
    Private Shared ReadOnly RoleButtons As String() = {"LoginDrivers", "LoginMechanics", "LoginWarehouse"}

    ' Runs action once, the next time this thread's message loop has nothing to do.
    Private Shared Sub WhenIdle(ByVal action As Action)
        ' Declared as Nothing first so the lambda can name itself; it unsubscribes before calling
        ' action, so a modal dialog's loop raising Idle again cannot run action twice.
        Dim handler As EventHandler = Nothing
        handler = Sub(sender, e)
                      RemoveHandler Application.Idle, handler
                      action()
                  End Sub
        AddHandler Application.Idle, handler
    End Sub

    ' Clicks each role's button on a shown main window and hands the dialog it opens to onDialog.
    ' Returns each dialog with whether the main window was still shown once that dialog had returned.
    Private Shared Function OpenEachRole(ByVal onDialog As Action(Of Form)) As List(Of Tuple(Of Form, Boolean))
        Dim main As New TypeLogin
        Dim seen As New List(Of Tuple(Of Form, Boolean))
        WhenIdle(Sub()
                     For Each name As String In RoleButtons
                         Dim dialog As Form = Nothing
                         ' Queued before the click because PerformClick blocks while the modal
                         ' dialog runs; that dialog's first idle runs this, taking the newest open
                         ' form as the dialog.
                         WhenIdle(Sub()
                                      dialog = Application.OpenForms.Cast(Of Form).Last()
                                      onDialog(dialog)
                                  End Sub)
                         CType(main.Controls(name), Button).PerformClick()
                         ' Runs only after the dialog closes and PerformClick returns, so dialog
                         ' is set by then.
                         seen.Add(Tuple.Create(dialog, main.Visible AndAlso Not main.IsDisposed))
                     Next
                     ' Closing the main window ends Application.Run below, letting the function
                     ' return seen.
                     main.Close()
                 End Sub)
        Application.Run(main)
        Return seen
    End Function

    <Fact>
    Public Sub MainShowsTheThreeRolesAndReturnsOnceClosed()
        Dim texts As String() = Nothing
        WhenIdle(Sub()
                     ' ToArray snapshots the open forms; Single fails if none or several TypeLogin
                     ' windows are open.
                     Dim main As Form = Application.OpenForms.Cast(Of Form).ToArray().OfType(Of TypeLogin).Single()
                     ' A hidden button yields "" so the text assertion fails for it.
                     texts = RoleButtons.Select(Function(name) If(main.Controls(name).Visible, main.Controls(name).Text, "")).ToArray()
                     main.Close()
                 End Sub)
        ' Must block until the window closes, since texts is read right after.
        TypeLogin.Main()
        Assert.Equal({"Drivers", "Mechanics", "Warehouse"}, texts)
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub EachRoleButtonOpensItsDialogModally()
        Dim modal As New List(Of Boolean)
        Dim seen = OpenEachRole(Sub(dialog)
                                    modal.Add(dialog.Modal)
                                    dialog.Close()
                                End Sub)
        Assert.Equal({GetType(Drivers), GetType(Mechanics), GetType(Warehouse)}, seen.Select(Function(s) s.Item1.GetType()))
        Assert.Equal({True, True, True}, modal)
    End Sub

    <Fact>
    Public Sub CancelClosesEachDialogAndLeavesTheMainWindow()
        Dim shownAfterCancel As New List(Of Boolean)
        Dim seen = OpenEachRole(Sub(dialog)
                                    CType(dialog.Controls("cancelBTN"), Button).PerformClick()
                                    shownAfterCancel.Add(dialog.Visible)
                                    ' A Cancel that does nothing fails the test instead of leaving it waiting.
                                    If dialog.Visible Then dialog.Close()
                                End Sub)
        Assert.Equal({False, False, False}, shownAfterCancel)
        Assert.Equal({True, True, True}, seen.Select(Function(s) s.Item2))
    End Sub

    <Fact>
    Public Sub LoginShowsTheTypedPasswordMaskedOnEachRole()
        ' Shown modelessly, so each click runs its handler at once without a message loop.
        For Each dialog As Form In {New Drivers, New Mechanics, New Warehouse}
            Try
                dialog.Show()
                Dim login As Button = CType(dialog.Controls("loginBTN"), Button)
                dialog.Controls("userNameTB").Text = "ann"
                dialog.Controls("passwordTB").Text = "s3cret"
                login.PerformClick()
                ' Six asterisks for the six characters of "s3cret": the label shows one mask
                ' character per typed character.
                Assert.Equal("******", dialog.Controls("displayLBL").Text)
                dialog.Controls("passwordTB").Text = ""
                login.PerformClick()
                Assert.Equal("", dialog.Controls("displayLBL").Text)
            Finally
                dialog.Close()
            End Try
        Next
    End Sub

    <Fact>
    Public Sub JITDataSetComesBackWholeThroughXmlSerializerAndClonesWithoutRows()
        Dim data As New JITDataSet
        Dim drivers = data.Tables.Add("Drivers")
        drivers.Columns.Add("Name")
        drivers.Rows.Add("ann")
        drivers.Rows.Add("bob")
        Dim serializer As New XmlSerializer(GetType(JITDataSet))
        Dim text As New StringWriter
        serializer.Serialize(text, data)
        Dim back = CType(serializer.Deserialize(New StringReader(text.ToString())), JITDataSet)
        Assert.Equal("JITDataSet", back.DataSetName)
        Assert.Equal({"ann", "bob"}, back.Tables("Drivers").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Name"))))

        ' Clone keeps the table and its column but none of the rows, as the next two lines check.
        Dim copy = Assert.IsType(Of JITDataSet)(data.Clone())
        Assert.Equal("Name", copy.Tables("Drivers").Columns.Cast(Of DataColumn).Single().ColumnName)
        Assert.Empty(copy.Tables("Drivers").Rows)
    End Sub

    <Fact>
    Public Sub DesignerUtilSeesTheDesktopRuntime()
        Assert.True(JITDataSetUtil.DesignerUtil.IsDesignTime())
        Assert.False(JITDataSetUtil.DesignerUtil.IsRunTime())
    End Sub
End Class

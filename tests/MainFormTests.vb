''' <summary>
''' One test a job of the main window, each on a form created and shown as the start does, so
''' that Load runs. Modal dialogs are answered by a Timer that ticks inside their message loop.
''' </summary>
Public Class MainFormTests
    ''' <summary>
    ''' Default background channels in R, G, B order, which the first test checks on a freshly
    ''' started form and the other tests use as the untouched state.
    ''' </summary>
    Private Shared ReadOnly BackDefault As Integer() = {0, 0, 160}
    Private Shared ReadOnly ForeDefault As Integer() = {250, 219, 5}

    <Fact>
    Public Sub Start_ShowsTheDefaultColours()
        Using frm = Started()
            AssertColour(frm, "Back", BackDefault)
            AssertColour(frm, "Fore", ForeDefault)
            ' The foreground swatch is nested inside the background swatch, which is why Find
            ' searches recursively.
            Assert.Same(frm.pnl_BackColor, frm.pnl_ForeColor.Parent)
        End Using
    End Sub

    <Theory, InlineData("Back"), InlineData("Fore")>
    Public Sub Sliders_MoveTheirOwnChannelAndKeepTheOthers(side As String)
        Using frm = Started()
            ' Copied so that moving channels can update expected without changing the shared
            ' default array.
            Dim expected = Defaults(side).ToArray()
            For channel = 0 To 2
                ' Indexing the string "RGB" picks one letter, so channel 0 on the Back side finds
                ' trkbar_Back_R.
                Dim slider = CType(Find(frm, "trkbar_" & side & "_" & "RGB"(channel)), TrackBar)
                slider.Value = 10 + channel
                ' Setting Value alone does not raise Scroll, so the form's scroll handling runs
                ' only through this call.
                Raise(slider, "OnScroll")
                ' Expected keeps earlier channels moved, so each pass also checks that the
                ' previous sliders held their values.
                expected(channel) = 10 + channel
                AssertColour(frm, side, expected)
            Next
            AssertColour(frm, Other(side), Defaults(Other(side)))
        End Using
    End Sub

    <Theory, InlineData("Back"), InlineData("Fore")>
    Public Sub ColorDialog_TakesTheColourOnOkAndNothingOnCancel(side As String)
        Using frm = Started()
            Dim button = CType(Find(frm, "btn_" & side & "_ColorDialog"), Button)
            ' The dialog opens with this preset colour; on OK, the form should take 12, 34, 56.
            frm.ColorDialog.Color = Color.FromArgb(12, 34, 56)
            Assert.Equal("Color", Answer(AddressOf button.PerformClick, "OK"))
            AssertColour(frm, side, {12, 34, 56})

            frm.ColorDialog.Color = Color.FromArgb(200, 100, 50)
            ' A different preset followed by Cancel must leave the colour taken on OK.
            Assert.Equal("Color", Answer(AddressOf button.PerformClick, "Cancel"))
            AssertColour(frm, side, {12, 34, 56})
            AssertColour(frm, Other(side), Defaults(Other(side)))
        End Using
    End Sub

    <Fact>
    Public Sub ExchangeColors_SwapsForegroundAndBackgroundBothWays()
        Using frm = Started()
            Raise(frm.lbl_Swap_ForeBack, "OnClick")
            AssertColour(frm, "Back", ForeDefault)
            AssertColour(frm, "Fore", BackDefault)
            ' A second click must restore the defaults, so the swap is its own inverse.
            Raise(frm.lbl_Swap_ForeBack, "OnClick")
            AssertColour(frm, "Back", BackDefault)
            AssertColour(frm, "Fore", ForeDefault)
        End Using
    End Sub

    <Theory, InlineData("btn_Help", "HELP for myColor Selector"), InlineData("btn_About", "ABOUT for myColor Selector")>
    Public Sub HelpAndAbout_ShowTheirMessageAndTheWindowCarriesOn(buttonName As String, title As String)
        Using frm = Started()
            Assert.Equal(title, Answer(AddressOf CType(Find(frm, buttonName), Button).PerformClick, "OK"))
            ' The window must stay open after the message box closes.
            Assert.True(frm.Visible)
            AssertColour(frm, "Back", BackDefault)
        End Using
    End Sub

    Private Shared Function Started() As frm_Main_Program
        Dim frm As New frm_Main_Program
        frm.Show()
        Return frm
    End Function

    Private Shared Function Defaults(side As String) As Integer()
        Return If(side = "Back", BackDefault, ForeDefault)
    End Function

    Private Shared Function Other(side As String) As String
        Return If(side = "Back", "Fore", "Back")
    End Function

    Private Shared Function Find(parent As Control, name As String) As Control
        ' With True, nested containers are searched too; Single throws if the name is missing or
        ' appears twice.
        Return parent.Controls.Find(name, True).Single()
    End Function

    ''' <summary>Raises a control's protected event as the user's drag or click would.</summary>
    Private Shared Sub Raise(ctl As Control, method As String)
        ' GetMethod returns Nothing for a wrong name, and Invoke then throws.
        ctl.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs click; presses the button with the given text on the dialog that it opens and returns
    ''' the dialog's title (Nothing when no dialog opened).
    ''' </summary>
    Private Shared Function Answer(click As Action, buttonText As String) As String
        Dim title As String = Nothing
        ' Click blocks in the dialog's modal loop, which still dispatches this WinForms timer's
        ' ticks, every 100 ms on the UI thread.
        Using ticker As New Timer With {.Interval = 100}
            AddHandler ticker.Tick,
                Sub()
                    Dim dialog = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(f) TypeOf f IsNot frm_Main_Program)
                    ' Ticks before the dialog appears return here, and the timer tries again.
                    If dialog Is Nothing Then Return
                    ' Stopped before answering so that a later tick cannot act on another form.
                    ticker.Stop()
                    title = dialog.Text
                    ' First throws when no button carries the requested text.
                    dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = buttonText).PerformClick()
                End Sub
            ticker.Start()
            click()
        End Using
        ' Stays Nothing if click returned before any tick found a dialog.
        Return title
    End Function

    ''' <summary>Checks one side's value boxes, sliders, sample text and swatch.</summary>
    Private Shared Sub AssertColour(frm As frm_Main_Program, side As String, rgb As Integer())
        For channel = 0 To 2
            ' CStr gives the decimal text, for example 160 becomes "160".
            Assert.Equal(CStr(rgb(channel)), Find(frm, "txt_" & side & "_" & "RGB"(channel) & "_Value").Text)
            Assert.Equal(rgb(channel), CType(Find(frm, "trkbar_" & side & "_" & "RGB"(channel)), TrackBar).Value)
        Next
        ' ToArgb comparison ignores whether a Color is named, so only alpha 255 and the three
        ' channels matter.
        Dim expected = Color.FromArgb(rgb(0), rgb(1), rgb(2)).ToArgb()
        If side = "Back" Then
            Assert.Equal(expected, frm.txt_Color_Sample.BackColor.ToArgb())
            Assert.Equal(expected, frm.pnl_BackColor.BackColor.ToArgb())
        Else
            Assert.Equal(expected, frm.txt_Color_Sample.ForeColor.ToArgb())
            Assert.Equal(expected, frm.pnl_ForeColor.BackColor.ToArgb())
        End If
    End Sub
End Class

'Drives the real Main form as the program shows it. Run under Mono with MONO_IOMAP=all and a display.
Public Class MainTests

    'The worked values from Main.vb's comments: each form, given its three, gives back the rest.
    Private Shared ReadOnly Worked As New Dictionary(Of String, Double) From {
        {"TB_R1", 10}, {"TB_L1", 1}, {"TB_R2", 10}, {"tb_R3", -10}, {"tb_C3", -0.01}, {"tb_R4", 5},
        {"tb_R5", 10}, {"tb_C6", -0.01}, {"tb_R6", -5}, {"tb_R7", 5}, {"tb_L8", 0.25}, {"tb_R8", 5}}

    ''' <summary>
    ''' Form.Show raises Load, so Main_Load has run and the form is in its startup state before any
    ''' test reads or sets a control.
    ''' </summary>
    Private Shared Function ShowMain() As Main
        Dim form As New Main()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' The True argument searches nested containers such as the circuit panels. Taking element 0
    ''' throws if no control has that name, and CType throws if the control is not a TextBox.
    ''' </summary>
    Private Shared Function Box(form As Main, name As String) As TextBox
        Return CType(form.Controls.Find(name, True)(0), TextBox)
    End Function

    ''' <summary>
    ''' Names come back in the dictionary's enumeration order, which is why the expected arrays in
    ''' the tests list boxes in the same order as Worked.
    ''' </summary>
    Private Shared Function Editable(form As Main) As String()
        Return Worked.Keys.Where(Function(name) Not Box(form, name).ReadOnly).ToArray()
    End Function

    'MessageBox.Show blocks: a timer on this thread reads the error box and closes it.
    Private Shared Function ErrorBoxShownBy(action As Action) As String
        ' Stays Nothing if no matching box appears before the action returns.
        Dim message As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ' The box is picked out by its caption, so Main and any other open form are passed
                ' over.
                Dim shown = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(box) box.Text = "Error - Equivalent Circuits")
                If shown IsNot Nothing Then
                    ' Stopping first keeps later ticks from searching again while the box closes.
                    timer.Stop()
                    'Mono's message box keeps its text in the field msgbox_text.
                    message = CStr(shown.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(shown))
                    ' Closing the box ends MessageBox.Show's modal loop, so the action can return.
                    shown.Close()
                End If
            End Sub
        timer.Start()
        action()
        ' Disposing also stops a timer that never found a box.
        timer.Dispose()
        Return message
    End Function

    <Fact>
    Public Sub StartsWithForm1Selected()
        Using form = ShowMain()
            Assert.True(form.RB_Circuit1.Checked)
            Assert.Equal({"TB_R1", "TB_L1", "TB_R2"}, Editable(form))
            Assert.Equal(BorderStyle.None, form.Pnl_Circuit1.BorderStyle)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingForm3UnlocksOnlyItsBoxes()
        Using form = ShowMain()
            form.RB_Circuit3.Checked = True
            Assert.Equal({"tb_R5", "tb_C6", "tb_R6"}, Editable(form))
            ' A box takes focus by Tab only when it is editable, so TabStop picks out the same
            ' three names as Editable.
            Assert.Equal({"tb_R5", "tb_C6", "tb_R6"}, Worked.Keys.Where(Function(name) Box(form, name).TabStop))
            ' Only the selected circuit's panel loses its border; the other three are FixedSingle.
            Assert.Equal({BorderStyle.FixedSingle, BorderStyle.FixedSingle, BorderStyle.None, BorderStyle.FixedSingle},
                         {form.Pnl_Circuit1.BorderStyle, form.Pnl_Circuit2.BorderStyle, form.Pnl_Circuit3.BorderStyle, form.Pnl_Circuit4.BorderStyle})
        End Using
    End Sub

    <Theory>
    <InlineData(1, "TB_R1", "TB_L1", "TB_R2")>
    <InlineData(2, "tb_R3", "tb_C3", "tb_R4")>
    <InlineData(3, "tb_R5", "tb_C6", "tb_R6")>
    <InlineData(4, "tb_R7", "tb_L8", "tb_R8")>
    Public Sub CalculatesTheOtherFormsFrom(circuit As Integer, first As String, second As String, third As String)
        Using form = ShowMain()
            ' The radio buttons are named by number, so circuit 4 selects RB_Circuit4.
            CType(form.Controls.Find("RB_Circuit" & circuit, True)(0), RadioButton).Checked = True
            For Each name In {first, second, third}
                ' ToString and the later Double.Parse both use the current culture, so the values
                ' round-trip.
                Box(form, name).Text = Worked(name).ToString()
            Next
            form.btn_Calculate.PerformClick()
            For Each pair In Worked
                ' The 9 compares the values after rounding to nine decimal places, so, for
                ' example, 0.25 matches 0.2500000000004.
                Assert.Equal(pair.Value, Double.Parse(Box(form, pair.Key).Text), 9)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub RejectsValuesThatAreNotNumbers()
        Using form = ShowMain()
            form.TB_R1.Text = "ten"
            form.TB_L1.Text = "1"
            form.TB_R2.Text = ""
            Dim message = ErrorBoxShownBy(AddressOf form.btn_Calculate.PerformClick)
            Assert.Contains("R1 must be", message)
            Assert.Contains("R2 must be", message)
            ' L1 holds "1", which parses, so the message names only the two bad fields.
            Assert.DoesNotContain("L1", message)
            ' Skip(3) passes over circuit 1's three boxes. Every other box must stay empty, which
            ' shows that nothing was calculated after the error.
            Assert.All(Worked.Keys.Skip(3), Sub(name) Assert.Equal("", Box(form, name).Text))
        End Using
    End Sub

    <Fact>
    Public Sub FileExitClosesTheWindow()
        ' No Using here, because the Exit item itself closes the form, and closing a form shown
        ' with Show disposes it.
        Dim form = ShowMain()
        form.ExitToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpPageIsWhereMainLoadPoints()
        Using form = ShowMain()
            'Main_Load's path starts at the startup folder, here the test host's: it is moved to the program's.
            Dim prefix = CStr(GetType(Main).GetField("ResourceFilePathPrefix", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form))
            ' CodeBase is a file URI; LocalPath turns it into a folder path.
            Dim programFolder = Path.GetDirectoryName(New Uri(GetType(Main).Assembly.CodeBase).LocalPath)
            ' Passing prefix as the message shows the checked path if the file is missing.
            Assert.True(File.Exists(prefix.Replace(Application.StartupPath, programFolder) + "ECU.htm"), prefix)
        End Using
    End Sub

    <Fact>
    Public Sub HelpAboutShowsTitleAndVersion()
        Using form = ShowMain()
            form.AboutEquivalentCircuitToolStripMenuItem.PerformClick()
            ' Single also fails if the menu item opened more than one About form.
            Dim about = Application.OpenForms.OfType(Of About)().Single()
            Assert.Equal("Equivalent Circuits Utility", about.lbl_Title.Text)
            Assert.Equal("Version " & GetType(Main).Assembly.GetName().Version.ToString(), about.lbl_Version.Text)
            about.btn_OK.PerformClick()
            Assert.True(about.IsDisposed)
        End Using
    End Sub
End Class

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives a main window the way staff do: choose ranks, tick Dq, press buttons, read labels.</summary>
Module Sheet
    ''' <summary>A new main window, shown, so that its Load runs Initialize.</summary>
    Function Open() As Talktab30.MainForm
        Dim f As New Talktab30.MainForm()
        f.Show()
        Return f
    End Function

    Function RankBoxes(f As Talktab30.MainForm) As ComboBox()()
        Return {New ComboBox() {f.JudA1Box, f.JudB1Box, f.JudC1Box}, New ComboBox() {f.JudA2Box, f.JudB2Box, f.JudC2Box},
                New ComboBox() {f.JudA3Box, f.JudB3Box, f.JudC3Box}, New ComboBox() {f.JudA4Box, f.JudB4Box, f.JudC4Box},
                New ComboBox() {f.JudA5Box, f.JudB5Box, f.JudC5Box}, New ComboBox() {f.JudA6Box, f.JudB6Box, f.JudC6Box},
                New ComboBox() {f.JudA7Box, f.JudB7Box, f.JudC7Box}, New ComboBox() {f.JudA8Box, f.JudB8Box, f.JudC8Box},
                New ComboBox() {f.JudA9Box, f.JudB9Box, f.JudC9Box}}
    End Function

    Function DqBoxes(f As Talktab30.MainForm) As CheckBox()
        Return {f.DqCkBox1, f.DqCkBox2, f.DqCkBox3, f.DqCkBox4, f.DqCkBox5, f.DqCkBox6, f.DqCkBox7, f.DqCkBox8, f.DqCkBox9}
    End Function

    ''' <summary>Each row gives judges A, B and C one character each, as "123" or "NNN"; a "*" after them ticks Dq.</summary>
    Sub Enter(f As Talktab30.MainForm, ParamArray rows() As String)
        Dim ranks = RankBoxes(f), dqs = DqBoxes(f)
        For r = 0 To rows.Length - 1
            For j = 0 To 2
                ranks(r)(j).SelectedItem = rows(r)(j).ToString()
            Next
            If rows(r).EndsWith("*") Then dqs(r).Checked = True
        Next
    End Sub

    ''' <summary>Row n as shown: tie mark, place, sum of ranks and diagnostics, joined by "|".</summary>
    Function Row(f As Talktab30.MainForm, n As Integer) As String
        Dim labels = {"Tie", "Place", "SumRank", "Diag"}.Select(Function(name) f.Controls.Find(name & n & "Lbl", False)(0).Text)
        Return String.Join("|", labels)
    End Function

    Function Rows(f As Talktab30.MainForm, count As Integer) As String()
        Return Enumerable.Range(1, count).Select(Function(n) Row(f, n)).ToArray()
    End Function

    ''' <summary>Runs click while a timer hands every other form it shows to handle, then closes what is left.</summary>
    Sub WhileModal(f As Form, click As Action, handle As Action(Of Form))
        Dim seen As New List(Of Form)
        Dim t As New Timer() With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each o In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot f AndAlso x.Visible).ToList()
                                   If seen.Contains(o) Then o.Close() Else seen.Add(o) : handle(o)
                               Next
                           End Sub
        t.Start()
        click()
        t.Dispose()
    End Sub

    ''' <summary>Presses the button and returns the caption of each message box it showed.</summary>
    Function Press(f As Talktab30.MainForm, button As Button) As List(Of String)
        Dim captions As New List(Of String)
        WhileModal(f, AddressOf button.PerformClick, Sub(box)
                                                         captions.Add(box.Text)
                                                         box.Close()
                                                     End Sub)
        Return captions
    End Function

    ''' <summary>Enters the rows, presses Calculate and expects no message.</summary>
    Function Calculate(ParamArray rows() As String) As Talktab30.MainForm
        Dim f = Open()
        Enter(f, rows)
        Assert.Empty(Press(f, f.CalculateBtn))
        Return f
    End Function

    ''' <summary>The sheet as a new window shows it: every rank "0", nothing ticked, no result, Print off.</summary>
    Sub AssertBlank(f As Talktab30.MainForm)
        Assert.All(RankBoxes(f).SelectMany(Function(r) r), Sub(b)
                                                               Assert.Equal("0", b.Text)
                                                               Assert.True(b.Enabled)
                                                           End Sub)
        Assert.All(DqBoxes(f), Sub(b) Assert.False(b.Checked))
        Assert.All(Rows(f, 9), Sub(r) Assert.Equal("|||", r))
        Assert.True(f.CalculateBtn.Enabled)
        Assert.False(f.PrintBtn.Enabled)
        Assert.False(f.DrawLbl.Visible)
    End Sub
End Module

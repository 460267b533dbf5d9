' Every test drives frmMain and the shared label list, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens frmMain as the program does, and answers the modal windows it opens: under Xvfb there is
''' no window manager, so a message box or dialog blocks until the test closes it.
''' </summary>
Module FormDriver

    Function OpenMain() As frmMain
        Dim f As New frmMain
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Sub CloseMain(ByVal f As frmMain)
        If f.SplashScreen IsNot Nothing Then f.SplashScreen.Dispose()
        f.Dispose()
        ' The font and colours are shared by every form; later tests start from the defaults.
        Labels.Font = New Font("Arial", 8, FontStyle.Regular, GraphicsUnit.Point)
        Labels.Colour = Color.Black
        Labels.BackgroundColour = Color.White
    End Sub

    ''' <summary>
    ''' Runs show, which opens a modal window, and calls answer with that window once it is up.
    ''' Returns the window's caption and, for a message box, its text.
    ''' </summary>
    Function WithModal(ByVal show As Action, ByVal answer As Action(Of Form)) As String
        Dim before As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList()
        Dim seen As String = Nothing
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim m As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Modal AndAlso Not before.Contains(x))
                               If m Is Nothing Then Return
                               t.Stop()
                               Dim text = m.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                               seen = m.Text & If(text Is Nothing, "", ": " & CStr(text.GetValue(m)))
                               answer(m)
                           End Sub
        t.Start()
        show()
        t.Dispose()
        Return seen
    End Function

    ''' <summary>Closes a modal window with its first button that has this text.</summary>
    Sub Press(ByVal m As Form, ByVal caption As String)
        AllControls(m).OfType(Of Button).First(Function(b) b.Text = caption).PerformClick()
    End Sub

    ''' <summary>Fills in a file dialog's file name and confirms it.</summary>
    Sub ChooseFile(ByVal m As Form, ByVal path As String)
        AllControls(m).OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
        AllControls(m).OfType(Of Button).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
    End Sub

    ''' <summary>Picks a basic colour in a colour dialog and confirms it.</summary>
    Sub ChooseColour(ByVal m As Form, ByVal colour As Color)
        Dim swatch = AllControls(m).First(Function(c) c.GetType().Name = "SmallColorControl" AndAlso
                                              CType(c.GetType().GetProperty("InternalColor").GetValue(c), Color).ToArgb() = colour.ToArgb())
        swatch.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(swatch, {EventArgs.Empty})
        Press(m, "OK")
    End Sub

    ''' <summary>Picks a size in a font dialog and confirms it.</summary>
    Sub ChooseFontSize(ByVal m As Form, ByVal size As Integer)
        Dim sizes = AllControls(m).OfType(Of ListBox).First(Function(l) l.FindStringExact("72") >= 0)
        sizes.SelectedIndex = sizes.FindStringExact(CStr(size))
        Press(m, "OK")
    End Sub

    ''' <summary>Types a line into a text box and presses Enter.</summary>
    Sub TypeLine(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        box.GetType().GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {New KeyPressEventArgs(ChrW(13))})
    End Sub

    Function Listed(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of Object).Select(Function(x) x.ToString()).ToArray()
    End Function

    Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>Pumps messages until the condition holds or the seconds run out.</summary>
    Function WaitFor(ByVal condition As Func(Of Boolean), ByVal seconds As Integer) As Boolean
        Dim until As Date = Date.Now.AddSeconds(seconds)
        While Not condition() AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return condition()
    End Function

End Module

''' <summary>
''' Helpers that act directly on Form1's controls. They set the title-bar version text, clear the
''' pattern lists, and switch the UI between editing and playback. They also build an Arduino sketch
''' from the values in ListBox1. Disable_buttons starts Timer2 and Enable_buttons stops it, and the
''' shared flag EtatTimer is set to match in each case.
''' </summary>
Module delestage
    ''' <summary>
    ''' True while Timer2 runs; it changes only in Enable_buttons and Disable_buttons.
    ''' </summary>
    Public EtatTimer As Boolean = False

    ''' <summary>
    ''' Under a debugger, a timestamp is shown and written to release.txt. Otherwise the first line
    ''' of that file is shown, so runs without a debugger need the file to exist with at least one
    ''' line.
    ''' </summary>
    Sub CalculVersion()
        If Diagnostics.Debugger.IsAttached Then
            Dim Buildate As String = DateTime.Now.ToString("yy.MMdd.HHmmm")
            Form1.BarreHaut.Text = "TM1638 Led&&Key Pattern Creator    " & Buildate

            FileOpen(1, My.Application.Info.DirectoryPath & "\release.txt", OpenMode.Output)
            Print(1, Buildate)
            FileClose(1)
        Else
            Dim TheReader() = System.IO.File.ReadAllLines(My.Application.Info.DirectoryPath & "\release.txt")
            Form1.BarreHaut.Text = "TM1638 Led&&Key Pattern Creator    " & TheReader(0)
        End If
    End Sub

    ''' <summary>
    ''' Resets the speed scroll bar and its label together, since Label10's text is the delay
    ''' written into the generated sketch.
    ''' </summary>
    Sub Nettoyage()
        Form1.ListBox1.Items.Clear()
        Form1.ListBox2.Items.Clear()
        Form1.TextBox1.Clear()
        Form1.HScrollBar1.Value = 100
        Form1.Label10.Text = "100"
    End Sub

    ''' <summary>
    ''' Returns the UI to editing mode; Button2 toggles between Play and Stop.
    ''' </summary>
    Sub Enable_buttons()
        Form1.Timer2.Stop()
        EtatTimer = False
        Form1.BtnRndSeq.Enabled = True
        Form1.Button4.Enabled = True
        Form1.Button5.Enabled = True
        Form1.Button3.Enabled = True
        Form1.Button1.Enabled = True

        Form1.Button2.Text = "&Play (P)"
        Form1.BtnOpen.Enabled = True
        Form1.BtnSave.Enabled = True
        Form1.BtnMasterReset.Enabled = True
        Form1.RadioButton1.Enabled = True
        Form1.RadioButton2.Enabled = True
    End Sub

    ''' <summary>
    ''' Enters playback, locking every control that could alter the pattern or file while Timer2
    ''' runs.
    ''' </summary>
    Sub Disable_buttons()
        Form1.Timer2.Start()
        EtatTimer = True
        Form1.BtnRndSeq.Enabled = False
        Form1.Button4.Enabled = False
        Form1.Button5.Enabled = False
        Form1.Button3.Enabled = False
        Form1.Button1.Enabled = False

        Form1.Button2.Text = "Stop"
        Form1.BtnOpen.Enabled = False
        Form1.BtnSave.Enabled = False
        Form1.BtnMasterReset.Enabled = False
        Form1.RadioButton1.Enabled = False
        Form1.RadioButton2.Enabled = False
    End Sub

    Sub Creation_Arduino_Code()

        ' With fewer than two entries, TextBox1 keeps its previous contents.
        If Form1.ListBox1.Items.Count >= 2 Then
            Form1.TextBox1.Clear()
            Form1.TextBox1.AppendText("// TM1638 Led&Key Pattern Creator by Jane Doe" & vbCrLf)
            Form1.TextBox1.AppendText("// " & DateTime.Now.ToString("dd MMMM yyyy HH:mm") & vbCrLf)
            Form1.TextBox1.AppendText("// https://www.patterns.example" & vbCrLf)
            Form1.TextBox1.AppendText("// Use with Uno R3 + TM1638 (Led&Key) " & vbCrLf & vbCrLf)
            Form1.TextBox1.AppendText("#include <TM1638.h>" & vbCrLf & vbCrLf)
            Form1.TextBox1.AppendText("// STB 4, CLK 2 , DIO 3" & vbCrLf)
            Form1.TextBox1.AppendText("TM1638 Disp(3, 2, 4);" & vbCrLf & vbCrLf)
            Form1.TextBox1.AppendText("byte S[] = {")
            ' Values are joined with ", " except after the last, so items 1, 2, 3 give "{1, 2,
            ' 3}".
            For i = 0 To Form1.ListBox1.Items.Count - 1
                Form1.TextBox1.AppendText(CStr(Form1.ListBox1.Items.Item(i)))
                If i <> Form1.ListBox1.Items.Count - 1 Then
                    Form1.TextBox1.AppendText(", ")
                End If
            Next
            Form1.TextBox1.AppendText("};" & vbCrLf & vbCrLf)
            Form1.TextBox1.AppendText("int b = 0;" & vbCrLf & vbCrLf)
            Form1.TextBox1.AppendText("void setup(){}" & vbCrLf & vbCrLf)
            Form1.TextBox1.AppendText("void loop()" & vbCrLf)
            Form1.TextBox1.AppendText("{" & vbCrLf)
            Form1.TextBox1.AppendText("b = 0;" & vbCrLf)
            Form1.TextBox1.AppendText("for (int n = 0; n < " & CStr(Form1.ListBox1.Items.Count) & "; n++)" & vbCrLf)
            Form1.TextBox1.AppendText("{" & vbCrLf)
            ' Each pass sends eight consecutive entries of S as one display frame, then b moves
            ' forward by 8.
            Form1.TextBox1.AppendText("byte values[] = {  S[b], S[b + 1], S[b + 2], S[b + 3], S[b + 4], S[b + 5], S[b + 6], S[b + 7] };" & vbCrLf)
            Form1.TextBox1.AppendText("Disp.setDisplay(values);" & vbCrLf)
            Form1.TextBox1.AppendText("b = b + 8;" & vbCrLf)
            ' The delay is copied from Label10's text as shown.
            Form1.TextBox1.AppendText("delay(" & Form1.Label10.Text & ");" & vbCrLf)
            Form1.TextBox1.AppendText("}" & vbCrLf)
            Form1.TextBox1.AppendText("}")
        End If

    End Sub

End Module

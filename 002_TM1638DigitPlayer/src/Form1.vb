' Lets the user build, play back, save and load sequences of frames for eight Digit controls. Each
' frame lives at the same index in two parallel list boxes: ListBox2 holds the eight controls'
' values as eight comma-separated groups joined by "|", and ListBox1 holds the matching label
' text. Selecting a ListBox2 row repaints the controls from that row, so playback by Timer2,
' loading, random generation and deletion all drive the display just by moving the selection.
' Frames come from the current controls, from a file whose first line is the playback interval
' followed by "frame;label" lines, or from a random generator.
Imports Digital

Public Class Form1
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    ''' <summary>
    ''' DG gives index-based access to the eight Digit controls; the order D1 to D8 fixes which
    ''' group n of a frame belongs to which control.
    ''' </summary>
    Private ReadOnly DG As Digit() = {D1, D2, D3, D4, D5, D6, D7, D8}

    Dim Blanc As Color = Color.FromArgb(60, 60, 60)      'TM1638
    Dim Rouge As Color = Color.FromArgb(255, 0, 0)

#Region "Evenements"
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        CalculVersion()

        ' Load stores the created controls into DG so that every later loop over n from 0 to 7
        ' reaches them.
        DG(0) = D1
        DG(1) = D2
        DG(2) = D3
        DG(3) = D4
        DG(4) = D5
        DG(5) = D6
        DG(6) = D7
        DG(7) = D8

        For n As Integer = 0 To 7
            DG(n).ClickMethod = True
        Next
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim Ligne As String = ""

        ' Builds one frame: for each control its L1 to L8 values joined by commas, the groups
        ' joined by "|" with no separator after the eighth.
        For n As Integer = 0 To 7
            Ligne &= DG(n).L1 & "," & DG(n).L2 & "," & DG(n).L3 & "," & DG(n).L4 & "," & DG(n).L5 & "," & DG(n).L6 & "," & DG(n).L7 & "," & DG(n).L8
            If n <> 7 Then Ligne &= "|"
        Next
        ' Both lists get an entry together, keeping their indexes paired.
        ListBox2.Items.Add(Ligne)   'Add Digital picturebox tables values
        ListBox1.Items.Add(Label1.Text)    'Add Label values
    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Nettoyage()
        Reset()
    End Sub

    Private Sub HScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBar1.Scroll
        ' The scrollbar value is the Timer2 period in milliseconds and, through Label10, the first
        ' line written by BtnSave_Click.
        Label10.Text = HScrollBar1.Value
        Timer2.Interval = HScrollBar1.Value
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click


        Creation_Arduino_Code()

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' When TextBox1 is empty nothing is cleared or copied, so the clipboard keeps its previous
        ' content.
        If TextBox1.Text <> "" Then
            Clipboard.Clear()
            Clipboard.SetText(TextBox1.Text)
        End If
    End Sub

    Private Sub BtnOpen_Click(sender As Object, e As EventArgs) Handles BtnOpen.Click

        ' Definit le lecteur actuel par defaut et le repertoire pour "Ouvrir"
        OpenFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath

        ' Affiche la boite de dialogue Ouvrir fichier 
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Nettoyage()
            Dim data As String() = IO.File.ReadAllLines(OpenFileDialog1.FileName)
            Dim elem As Integer

            ' Boucle (itération) sur toutes les lignes du tableau 
            HScrollBar1.Value = data(0)
            Label10.Text = HScrollBar1.Value

            ' UBound(data) is the last index, so this range skips only the interval line.
            For elem = 1 To UBound(data)
                Dim ligne() As String
                ligne = Split(data(elem), ";")
                ListBox2.Items.Add(ligne(0))    'digital picture box table recovery 
                ListBox1.Items.Add(ligne(1))    'label recovery
            Next
        End If
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click

        'Define default drive and directory for save
        SaveFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
            '           ^          ^           
            '           |          |           
            '           |          |           
            '    file number     file name
            '    Between 1 to 255

            PrintLine(1, Label10.Text)
            ' Each line joins the ListBox2 and ListBox1 entries of the same index with ';', the
            ' layout BtnOpen_Click splits; the count is taken from ListBox1, relying on both lists
            ' having equal length.
            For i As Integer = 0 To ListBox1.Items.Count - 1
                PrintLine(1, ListBox2.Items(i).ToString & ";" & ListBox1.Items(i).ToString) ' Write line into file
                '                                                                      ^
                '                                                                      |
                '                                                                      ↦(Separator)
            Next
            FileClose(1) ' Close the file
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Joins the eight DigitResult values with commas, the same text layout stored in ListBox1
        ' for each frame.
        Label1.Text = D1.DigitResult & "," & D2.DigitResult & "," & D3.DigitResult & "," & D4.DigitResult & "," & D5.DigitResult & "," & D6.DigitResult & "," & D7.DigitResult & "," & D8.DigitResult
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Stop works even when double-clicks during play left fewer than two frames.
        If ListBox2.Items.Count >= 2 OrElse EtatTimer Then
            ' Selecting the last row and then row 0 makes the index really change, so
            ' SelectedIndexChanged fires and row 0 is drawn even if it was already selected; with
            ' two or more rows those two indexes differ.
            ListBox2.SelectedIndex = ListBox2.Items.Count - 1     'last line of listbox
            ListBox2.SelectedIndex = 0   'Display from beginning
            Timer2.Interval = HScrollBar1.Value

            If EtatTimer = False Then
                Disable_buttons()
            Else
                Enable_buttons()
            End If
        End If
    End Sub

    Private Sub ListBox2_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles ListBox2.MouseDoubleClick
        ' The frame under the pointer, or none: a double-click on the blank space deletes nothing.
        Dim id As Integer = ListBox2.IndexFromPoint(e.Location)

        'if list box >1 one element
        If ListBox2.Items.Count > 1 AndAlso id >= 0 Then
            ' Both lists lose the same index to stay paired, and the guard keeps at least one
            ' frame. The previous row is then selected: with 3 rows, deleting row 2 selects row 1,
            ' while deleting row 0 gives index -1, which leaves nothing selected.
            ListBox2.Items.RemoveAt(id)
            ListBox1.Items.RemoveAt(id)
            If ListBox2.Items.Count > 0 Then ListBox2.SelectedIndex = id - 1
        End If

    End Sub

    Private Sub ListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox2.SelectedIndexChanged

        ' Runs whenever the selection moves, whether by click, timer, load or generation; with no
        ' selection nothing is repainted.
        If ListBox2.SelectedItem <> Nothing Then
            ListBox1.SelectedIndex = ListBox2.SelectedIndex
            Label1.Text = ListBox1.SelectedItem.ToString

            Dim LTab As String() = Nothing

            'pick up line of digital picture box tables
            For n As Integer = 0 To 7
                ' Splits the frame into its groups; group n belongs to DG(n).
                LTab = Split(ListBox2.SelectedItem.ToString, "|")
            Next

            'line processing
            For n As Integer = 0 To 7

                ' Any value other than "0" sets that colour to Rouge and "0" sets it to Blanc, so
                ' the two blocks of tests together set all eight colours. Example: group
                ' "0,2,0,0,0,0,0,0" gives Coul2 Rouge and the other seven Blanc.
                Dim LTmpTab As String() = Split(LTab(n), ",")

                If LTmpTab(0) <> "0" Then DG(n).Coul1 = Rouge
                If LTmpTab(1) <> "0" Then DG(n).Coul2 = Rouge
                If LTmpTab(2) <> "0" Then DG(n).Coul3 = Rouge
                If LTmpTab(3) <> "0" Then DG(n).Coul4 = Rouge
                If LTmpTab(4) <> "0" Then DG(n).Coul5 = Rouge
                If LTmpTab(5) <> "0" Then DG(n).Coul6 = Rouge
                If LTmpTab(6) <> "0" Then DG(n).Coul7 = Rouge
                If LTmpTab(7) <> "0" Then DG(n).Coul8 = Rouge

                If LTmpTab(0) = "0" Then DG(n).Coul1 = Blanc
                If LTmpTab(1) = "0" Then DG(n).Coul2 = Blanc
                If LTmpTab(2) = "0" Then DG(n).Coul3 = Blanc
                If LTmpTab(3) = "0" Then DG(n).Coul4 = Blanc
                If LTmpTab(4) = "0" Then DG(n).Coul5 = Blanc
                If LTmpTab(5) = "0" Then DG(n).Coul6 = Blanc
                If LTmpTab(6) = "0" Then DG(n).Coul7 = Blanc
                If LTmpTab(7) = "0" Then DG(n).Coul8 = Blanc
            Next

        End If


    End Sub


    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

        ' Steps both lists together and wraps to row 0 after the last row, so playback loops;
        ' moving ListBox2 is what repaints the controls.
        If ListBox1.SelectedIndex < ListBox1.Items.Count - 1 Then
            ListBox1.SelectedIndex += 1
            ListBox2.SelectedIndex += 1
        Else
            ListBox1.SelectedIndex = 0
            ListBox2.SelectedIndex = 0
        End If

    End Sub
#End Region

#Region "Sub"
    Private Sub Reset()
        For n As Integer = 0 To 7
            DG(n).BigReset = 1
        Next

    End Sub
#End Region

#Region "Tool methods"

    Private Sub BtnRndSeq_Click(sender As Object, e As EventArgs) Handles BtnRndSeq.Click

        Call Nettoyage()
        Call Reset()

        Dim LineCount As Decimal
        Dim DGNum As Integer
        Dim Line As String = ""
        Dim tmpTabVal(7) As Byte        'Digital picture box table which constitute a line values
        Dim tabDtotal(7) As Byte        'table containing total elements to calculate label

        'ByteVal
        '-------
        tmpTabVal(0) = 1
        ' tmpTabVal(k) is 2 to the power k, so each of the eight positions in a group has its own
        ' bit and a full group sums to 255, which still fits the Byte of tabDtotal.
        tmpTabVal(1) = 2
        tmpTabVal(2) = 4
        tmpTabVal(3) = 8
        tmpTabVal(4) = 16
        tmpTabVal(5) = 32
        tmpTabVal(6) = 64
        tmpTabVal(7) = 128

        'Initialisation of pseudo random sequence
        '----------------------------------------
        Randomize()

        'Bouble line of list box
        '-----------------------
        LineCount = NumericUpDown1.Value

        ' LineCount comes from NumericUpDown1; one frame is generated per step, and none when it
        ' is below 1.
        For cpt As Decimal = 1 To LineCount

            Line = ""

            'to nothing
            Array.Clear(tabDtotal, 0, 8)

            'Bouble colums
            For nb As Integer = 0 To 7

                'line value.column
                DGNum = 0

                'Bouble line
                Do

                    'random values of digital picture boxe table created by a combination of lines and colons
                    If CByte(Rnd(1)) = 1 Then
                        ' Rnd(1) lies in [0,1) and CByte rounds it, giving 1 above one half and 0
                        ' otherwise (0.5 itself rounds to 0), so each position is set with roughly
                        ' even odds.
                        Line = Line & tmpTabVal(DGNum)

                        'create bouble label
                        tabDtotal(nb) += tmpTabVal(DGNum)

                    Else
                        ' Example: if positions 0 and 2 are chosen, the group reads
                        ' 1,0,4,0,0,0,0,0 and tabDtotal(nb) becomes 5.
                        Line = Line & "0"
                    End If
                    ' DGNum stays 0 to 7 here and nb stays 0 to 7 below, so a comma follows every
                    ' value and "|" follows every group; the rendering split reads only the first
                    ' eight fields, so the extra empty ones are never used.
                    If DGNum <> 8 Then Line = Line & ","
                    DGNum = DGNum + 1
                Loop Until DGNum > 7

                If nb <> 8 Then Line = Line & "|"

            Next

            'Lines writing
            ListBox2.Items.Add(Line) 'print values of lines created in list box
            ' The label row is the eight group sums joined by commas, matching the layout Timer1
            ' writes to Label1.
            ListBox1.Items.Add(tabDtotal(0) & "," & tabDtotal(1) & "," & tabDtotal(2) & "," & tabDtotal(3) & "," & tabDtotal(4) & "," & tabDtotal(5) & "," & tabDtotal(6) & "," & tabDtotal(7))
        Next

        ' Selecting the last generated row fires SelectedIndexChanged, so that frame is shown at
        ' once.
        ListBox2.SelectedIndex = ListBox2.Items.Count - 1
    End Sub


    Private Sub BtnMasterReset_Click(sender As Object, e As EventArgs) Handles BtnMasterReset.Click

        Call Reset()
    End Sub


    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' All eight controls get the same ClickMethod value from the radio state; any exception
        ' raised here is caught and dropped.
        Try
            If RadioButton1.Checked = True Then
                For n As Integer = 0 To 7
                    DG(n).ClickMethod = True
                Next

            Else
                For n As Integer = 0 To 7
                    DG(n).ClickMethod = False
                Next
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub BtnEnd_Click(sender As Object, e As EventArgs) Handles BtnEnd.Click
        Application.Exit()  'quit application
    End Sub

    Private Sub BtnMinimize_Click(sender As Object, e As EventArgs) Handles BtnMinimize.Click
        Me.WindowState = FormWindowState.Minimized  'minimized windows
    End Sub
    ' Déplacement form
    Private Sub BarreHaut_MouseDown(sender As Object, e As MouseEventArgs) Handles BarreHaut.MouseDown
        drag = True
        ' Stores the cursor's offset from the form's corner. Example: with the cursor at X 500 and
        ' Left at 420, mousex is 80.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    Private Sub BarreHaut_MouseMove(sender As Object, e As MouseEventArgs) Handles BarreHaut.MouseMove
        If drag Then
            ' Subtracting the stored offset keeps the grab point under the cursor; in that
            ' example, moving the cursor to X 600 sets Left to 520.
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub BarreHaut_MouseUp(sender As Object, e As MouseEventArgs) Handles BarreHaut.MouseUp
        drag = False
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Process.Start given a web address opens it through the system shell.
        System.Diagnostics.Process.Start("https://donate.example/pattern-creator")
    End Sub

#End Region

End Class

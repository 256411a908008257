''' <summary>
''' Shows eight labels as the bits of one byte and displays their decimal sum. A label counts as set
''' only when its BackColor equals Rouge, with weights 1, 2, 4 … 128 for Label1 to Label8. Every
''' color change, whether from a click, a mouse-over, a button or a Coul property, goes through that
''' label's BackColorChanged handler. The handler stores the weight in Indiv and calls FaitTotal,
''' which writes the sum to LabelResult and each weight to its label's Tag. FillMethodClick decides
''' whether clicking or hovering toggles a label, and the public properties let a host read or set
''' tags, colors, the result, a reset and the toggle mode.
''' </summary>
Public Class digit
    ''' <summary>
    ''' Holds the sum of Indiv; the largest possible sum is 255 (all eight bits set), so it always
    ''' fits in a Byte.
    ''' </summary>
    Private Total As Byte = 0
    ''' <summary>
    ''' Eight slots, indices 0 to 7, one per label; each holds either 0 or that label's weight, 2
    ''' raised to the index.
    ''' </summary>
    Private Indiv(7) As Byte
    ''' <summary>
    ''' True means clicks toggle labels and mouse-over is ignored; False means the reverse.
    ''' ClickMethod is the only outside way to change it.
    ''' </summary>
    Private FillMethodClick As Boolean = True
    ''' <summary>
    ''' The "off" color set by resets and toggles; any color other than Rouge is also read as off by
    ''' the BackColorChanged handlers.
    ''' </summary>
    Private Blanc As Color = Color.FromArgb(60, 60, 60)
    ''' <summary>
    ''' The "on" color. Color equality also compares known-color state, so Color.Red passed to a
    ''' Coul property does not equal this value and its label counts as off.
    ''' </summary>
    Private Rouge As Color = Color.FromArgb(255, 0, 0)
    ''' <summary>
    ''' Zeroes the weights at load without calling FaitTotal, so LabelResult keeps its designer text
    ''' until the first color change.
    ''' </summary>
    Private Sub digit_Load(sender As Object, e As EventArgs) Handles Me.Load
        For i = 0 To 7
            Indiv(i) = 0
        Next
    End Sub
    ''' <summary>
    ''' Recomputes the result from Indiv alone, so it must run after Indiv is updated; every
    ''' BackColorChanged handler and every button calls it last.
    ''' </summary>
    Private Sub FaitTotal()
        ' Example: with Label1, Label3 and Label8 red, Indiv is 1, 0, 4, 0, 0, 0, 0, 128 and Total
        ' is 133.
        Total = Indiv(0) + Indiv(1) + Indiv(2) + Indiv(3) + Indiv(4) + Indiv(5) + Indiv(6) + Indiv(7)
        ' Overwrites the Tags with the weights, so any value written through L1 to L8 is lost at
        ' the next recalculation.
        Label1.Tag = Indiv(0)
        Label2.Tag = Indiv(1)
        Label3.Tag = Indiv(2)
        Label4.Tag = Indiv(3)
        Label5.Tag = Indiv(4)
        Label6.Tag = Indiv(5)
        Label7.Tag = Indiv(6)
        Label8.Tag = Indiv(7)
        ' The Byte is converted implicitly to its decimal text, which DigitResult later parses
        ' back.
        LabelResult.Text = Total
    End Sub

#Region "couleur des labels"
    ''' <summary>
    ''' Runs for any BackColor change, not only user toggles, so colors set from code through Coul1
    ''' or the buttons also update the sum.
    ''' </summary>
    Private Sub Label1_BackColorChanged(sender As Object, e As EventArgs) Handles Label1.BackColorChanged
        If Label1.BackColor = Rouge Then
            Indiv(0) = 1
        Else
            Indiv(0) = 0
        End If
        FaitTotal()
    End Sub
    ''' <summary>
    ''' Same pattern as Label1 with weight 2; each handler only touches its own Indiv slot.
    ''' </summary>
    Private Sub Label2_BackColorChanged(sender As Object, e As EventArgs) Handles Label2.BackColorChanged
        If Label2.BackColor = Rouge Then
            Indiv(1) = 2
        Else
            Indiv(1) = 0
        End If
        FaitTotal()
    End Sub
    Private Sub Label3_BackColorChanged(sender As Object, e As EventArgs) Handles Label3.BackColorChanged
        If Label3.BackColor = Rouge Then
            Indiv(2) = 4
        Else
            Indiv(2) = 0
        End If
        FaitTotal()
    End Sub
    Private Sub Label4_BackColorChanged(sender As Object, e As EventArgs) Handles Label4.BackColorChanged
        If Label4.BackColor = Rouge Then
            Indiv(3) = 8
        Else
            Indiv(3) = 0
        End If
        FaitTotal()
    End Sub
    Private Sub Label5_BackColorChanged(sender As Object, e As EventArgs) Handles Label5.BackColorChanged
        If Label5.BackColor = Rouge Then
            Indiv(4) = 16
        Else
            Indiv(4) = 0
        End If
        FaitTotal()
    End Sub
    Private Sub Label6_BackColorChanged(sender As Object, e As EventArgs) Handles Label6.BackColorChanged
        If Label6.BackColor = Rouge Then
            Indiv(5) = 32
        Else
            Indiv(5) = 0
        End If
        FaitTotal()
    End Sub
    Private Sub Label7_BackColorChanged(sender As Object, e As EventArgs) Handles Label7.BackColorChanged
        If Label7.BackColor = Rouge Then
            Indiv(6) = 64
        Else
            Indiv(6) = 0
        End If
        FaitTotal()
    End Sub
    ''' <summary>
    ''' Label8 is the highest bit, weight 128.
    ''' </summary>
    Private Sub Label8_BackColorChanged(sender As Object, e As EventArgs) Handles Label8.BackColorChanged
        If Label8.BackColor = Rouge Then
            Indiv(7) = 128
        Else
            Indiv(7) = 0
        End If
        FaitTotal()
    End Sub
#End Region
#Region "gestion des clicks"
    ''' <summary>
    ''' Hover mode only: each time the pointer enters, the label flips, so crossing a red label
    ''' turns it back off.
    ''' </summary>
    Private Sub Label1_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter
        If FillMethodClick Then
            Exit Sub
        End If
        ' The toggle changes BackColor, which raises Label1_BackColorChanged; that handler updates
        ' the sum, not this one.
        If Label1.BackColor = Rouge Then
            Label1.BackColor = Blanc
        Else
            Label1.BackColor = Rouge
        End If
    End Sub
    Private Sub Label2_MouseEnter(sender As Object, e As EventArgs) Handles Label2.MouseEnter
        If FillMethodClick Then
            Exit Sub
        End If
        If Label2.BackColor = Rouge Then
            Label2.BackColor = Blanc
        Else
            Label2.BackColor = Rouge
        End If
    End Sub

    Private Sub Label3_MouseEnter(sender As Object, e As EventArgs) Handles Label3.MouseEnter
        If FillMethodClick Then
            Exit Sub
        End If
        If Label3.BackColor = Rouge Then
            Label3.BackColor = Blanc
        Else
            Label3.BackColor = Rouge
        End If
    End Sub

    Private Sub Label4_MouseEnter(sender As Object, e As EventArgs) Handles Label4.MouseEnter
        If FillMethodClick Then
            Exit Sub
        End If
        If Label4.BackColor = Rouge Then
            Label4.BackColor = Blanc
        Else
            Label4.BackColor = Rouge
        End If
    End Sub

    Private Sub Label5_MouseEnter(sender As Object, e As EventArgs) Handles Label5.MouseEnter
        If FillMethodClick Then
            Exit Sub
        End If
        If Label5.BackColor = Rouge Then
            Label5.BackColor = Blanc
        Else
            Label5.BackColor = Rouge
        End If
    End Sub

    Private Sub Label6_MouseEnter(sender As Object, e As EventArgs) Handles Label6.MouseEnter
        If FillMethodClick Then
            Exit Sub
        End If
        If Label6.BackColor = Rouge Then
            Label6.BackColor = Blanc
        Else
            Label6.BackColor = Rouge
        End If
    End Sub

    Private Sub Label7_MouseEnter(sender As Object, e As EventArgs) Handles Label7.MouseEnter
        If FillMethodClick Then
            Exit Sub
        End If
        If Label7.BackColor = Rouge Then
            Label7.BackColor = Blanc
        Else
            Label7.BackColor = Rouge
        End If
    End Sub

    Private Sub Label8_MouseEnter(sender As Object, e As EventArgs) Handles Label8.MouseEnter
        If FillMethodClick Then
            Exit Sub
        End If
        If Label8.BackColor = Rouge Then
            Label8.BackColor = Blanc
        Else
            Label8.BackColor = Rouge
        End If
    End Sub
    ''' <summary>
    ''' Click mode only; the check is the inverse of the MouseEnter guard, so exactly one of the two
    ''' handlers acts for a given mode.
    ''' </summary>
    Private Sub Label1_MouseClick(sender As Object, e As EventArgs) Handles Label1.MouseClick
        If Not FillMethodClick Then
            Exit Sub
        End If
        ' Flips between the two colors; a label holding some third color set through Coul1 becomes
        ' Rouge.
        If Label1.BackColor = Rouge Then
            Label1.BackColor = Blanc
        Else
            Label1.BackColor = Rouge
        End If
    End Sub
    Private Sub Label2_MouseClick(sender As Object, e As EventArgs) Handles Label2.MouseClick
        If Not FillMethodClick Then
            Exit Sub
        End If
        If Label2.BackColor = Rouge Then
            Label2.BackColor = Blanc
        Else
            Label2.BackColor = Rouge
        End If
    End Sub

    Private Sub Label3_MouseClick(sender As Object, e As EventArgs) Handles Label3.MouseClick
        If Not FillMethodClick Then
            Exit Sub
        End If
        If Label3.BackColor = Rouge Then
            Label3.BackColor = Blanc
        Else
            Label3.BackColor = Rouge
        End If
    End Sub

    Private Sub Label4_MouseClick(sender As Object, e As EventArgs) Handles Label4.MouseClick
        If Not FillMethodClick Then
            Exit Sub
        End If
        If Label4.BackColor = Rouge Then
            Label4.BackColor = Blanc
        Else
            Label4.BackColor = Rouge
        End If
    End Sub

    Private Sub Label5_MouseClick(sender As Object, e As EventArgs) Handles Label5.MouseClick
        If Not FillMethodClick Then
            Exit Sub
        End If
        If Label5.BackColor = Rouge Then
            Label5.BackColor = Blanc
        Else
            Label5.BackColor = Rouge
        End If
    End Sub

    Private Sub Label6_MouseClick(sender As Object, e As EventArgs) Handles Label6.MouseClick
        If Not FillMethodClick Then
            Exit Sub
        End If
        If Label6.BackColor = Rouge Then
            Label6.BackColor = Blanc
        Else
            Label6.BackColor = Rouge
        End If
    End Sub

    Private Sub Label7_MouseClick(sender As Object, e As EventArgs) Handles Label7.MouseClick
        If Not FillMethodClick Then
            Exit Sub
        End If
        If Label7.BackColor = Rouge Then
            Label7.BackColor = Blanc
        Else
            Label7.BackColor = Rouge
        End If
    End Sub

    Private Sub Label8_MouseClick(sender As Object, e As EventArgs) Handles Label8.MouseClick
        If Not FillMethodClick Then
            Exit Sub
        End If
        If Label8.BackColor = Rouge Then
            Label8.BackColor = Blanc
        Else
            Label8.BackColor = Rouge
        End If
    End Sub
#End Region
#Region "creation des proprietes"
    ''' <summary>
    ''' Exposes the label's Tag as text; after any recalculation it reads the label's current
    ''' weight, for example "1" or "0" for Label1.
    ''' </summary>
    Public Property L1() As String
        Get
            Return Label1.Tag
        End Get
        Set(ByVal value As String)
            ' Changes only the Tag; the color, Indiv and the displayed total stay as they were.
            Label1.Tag = value
        End Set
    End Property
    Public Property L2() As String
        Get
            Return Label2.Tag
        End Get
        Set(ByVal value As String)
            Label2.Tag = value
        End Set
    End Property
    Public Property L3() As String
        Get
            Return Label3.Tag
        End Get
        Set(ByVal value As String)
            Label3.Tag = value
        End Set
    End Property
    Public Property L4() As String
        Get
            Return Label4.Tag
        End Get
        Set(ByVal value As String)
            Label4.Tag = value
        End Set
    End Property
    Public Property L5() As String
        Get
            Return Label5.Tag
        End Get
        Set(ByVal value As String)
            Label5.Tag = value
        End Set
    End Property
    Public Property L6() As String
        Get
            Return Label6.Tag
        End Get
        Set(ByVal value As String)
            Label6.Tag = value
        End Set
    End Property
    Public Property L7() As String
        Get
            Return Label7.Tag
        End Get
        Set(ByVal value As String)
            Label7.Tag = value
        End Set
    End Property
    Public Property L8() As String
        Get
            Return Label8.Tag
        End Get
        Set(ByVal value As String)
            Label8.Tag = value
        End Set
    End Property
    'couleurs labels
    Public WriteOnly Property Coul1() As Color
        Set(ByVal value As Color)
            ' Setting Rouge marks the bit on and any other color marks it off, through the label's
            ' BackColorChanged handler.
            Label1.BackColor = value
        End Set
    End Property
    Public WriteOnly Property Coul2() As Color
        Set(ByVal value As Color)
            Label2.BackColor = value
        End Set
    End Property
    Public WriteOnly Property Coul3() As Color
        Set(ByVal value As Color)
            Label3.BackColor = value
        End Set
    End Property
    Public WriteOnly Property Coul4() As Color
        Set(ByVal value As Color)
            Label4.BackColor = value
        End Set
    End Property
    Public WriteOnly Property Coul5() As Color
        Set(ByVal value As Color)
            Label5.BackColor = value
        End Set
    End Property
    Public WriteOnly Property Coul6() As Color
        Set(ByVal value As Color)
            Label6.BackColor = value
        End Set
    End Property
    Public WriteOnly Property Coul7() As Color
        Set(ByVal value As Color)
            Label7.BackColor = value
        End Set
    End Property
    Public WriteOnly Property Coul8() As Color
        Set(ByVal value As Color)
            Label8.BackColor = value
        End Set
    End Property
#End Region
#Region "Methodes des boutons"
    ''' <summary>
    ''' Sets every bit, so the result becomes 255.
    ''' </summary>
    Private Sub BtnToutRemplir_Click(sender As Object, e As EventArgs) Handles BtnToutRemplir.Click
        Label1.BackColor = Rouge
        Label2.BackColor = Rouge
        Label3.BackColor = Rouge
        Label4.BackColor = Rouge
        Label5.BackColor = Rouge
        Label6.BackColor = Rouge
        Label7.BackColor = Rouge
        Label8.BackColor = Rouge
        ' Called even though each color change already recalculated, which keeps the display
        ' current when no color actually changed.
        FaitTotal()
    End Sub
    Private Sub BtnToutVider_Click(sender As Object, e As EventArgs) Handles BtnToutVider.Click
        ' Shares its logic with BigReset so both clear the display the same way.
        MasterReset()
    End Sub
    ''' <summary>
    ''' Sets every label to Blanc, so the result becomes 0.
    ''' </summary>
    Private Sub MasterReset()
        Label1.BackColor = Blanc
        Label2.BackColor = Blanc
        Label3.BackColor = Blanc
        Label4.BackColor = Blanc
        Label5.BackColor = Blanc
        Label6.BackColor = Blanc
        Label7.BackColor = Blanc
        Label8.BackColor = Blanc
        FaitTotal()

    End Sub
    ''' <summary>
    ''' Adds bits 1, 2, 32 and 64 without clearing others; starting from empty the result is 99.
    ''' </summary>
    Private Sub BtnRemplirHaut_Click(sender As Object, e As EventArgs) Handles BtnRemplirHaut.Click
        Label1.BackColor = Rouge
        Label2.BackColor = Rouge
        Label6.BackColor = Rouge
        Label7.BackColor = Rouge
        FaitTotal()

    End Sub
    ''' <summary>
    ''' Adds bits 4, 8, 16 and 64; starting from empty the result is 92, and after BtnRemplirHaut it
    ''' is 127 because Label7 is shared.
    ''' </summary>
    Private Sub BtnRemplirBas_Click(sender As Object, e As EventArgs) Handles BtnRemplirBas.Click
        Label3.BackColor = Rouge
        Label4.BackColor = Rouge
        Label5.BackColor = Rouge
        Label7.BackColor = Rouge
        FaitTotal()
    End Sub
    ''' <summary>
    ''' Adds bits 2 and 4, giving 6 from empty.
    ''' </summary>
    Private Sub BtnPattern1_Click(sender As Object, e As EventArgs) Handles BtnPattern1.Click
        Label2.BackColor = Rouge
        Label3.BackColor = Rouge
        FaitTotal()
    End Sub
    ''' <summary>
    ''' Adds bits 16 and 32, giving 48 from empty.
    ''' </summary>
    Private Sub BtnPattern2_Click(sender As Object, e As EventArgs) Handles BtnPattern2.Click
        Label5.BackColor = Rouge
        Label6.BackColor = Rouge
        FaitTotal()
    End Sub

    ''' <summary>
    ''' Adds bits 1, 8 and 64, giving 73 from empty.
    ''' </summary>
    Private Sub BtnPattern3_Click(sender As Object, e As EventArgs) Handles BtnPattern3.Click
        Label1.BackColor = Rouge
        Label4.BackColor = Rouge
        Label7.BackColor = Rouge
        FaitTotal()
    End Sub
    ''' <summary>
    ''' Adds bits 1, 4, 8 and 32, giving 45 from empty.
    ''' </summary>
    Private Sub BtnPattern4_Click(sender As Object, e As EventArgs) Handles BtnPattern4.Click
        Label1.BackColor = Rouge
        Label3.BackColor = Rouge
        Label4.BackColor = Rouge
        Label6.BackColor = Rouge
        FaitTotal()
    End Sub
#End Region
#Region "Resultat et reset des display, et proprieté pour le choix de la méthode de click"
    Public Property DigitResult() As Byte
        Get
            ' Converts the displayed text back to a Byte; text that is not a number from 0 to 255
            ' makes the conversion throw.
            Return LabelResult.Text
        End Get
        Set(ByVal value As Byte)
            ' Writes only the display; the labels keep their colors, and the next FaitTotal
            ' replaces this value with their real sum.
            LabelResult.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Untyped, so the value is an Object; only a value equal to 1 triggers the reset, and any
    ''' other value is ignored.
    ''' </summary>
    Public WriteOnly Property BigReset()
        Set(ByVal value)
            If value = 1 Then
                MasterReset()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Switches between click mode (True) and hover mode (False) for all eight labels at once;
    ''' label colors are left unchanged.
    ''' </summary>
    Public WriteOnly Property ClickMethod() As Boolean
        Set(ByVal value As Boolean)
            If value Then
                FillMethodClick = True
            Else
                FillMethodClick = False
            End If
        End Set
    End Property
#End Region
End Class

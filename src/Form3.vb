''' <summary>
''' Converts a chemical formula typed into TextBox37 into a molar weight shown in TextBox38, using a
''' symbol-to-weight table built once when the form is constructed. The constructor calls
''' InitializeComponent and then InitializeTable, so the atomicwt table exists before any click
''' handler can call CalculateWeight. CalculateWeight reads the formula one character at a time,
''' collecting a symbol and its digit count, and adds weight times count to a running Single total.
''' The button handler turns an unknown symbol into the text Unknown. The Return menu item and
''' closing the window both hide this form and show Form1.
''' </summary>
Public Class Form3
    ''' <summary>
    ''' Lookup table keyed by element symbol, plus a few lowercase words, giving Single weights.
    ''' InitializeTable fills it and CalculateWeight only reads it.
    ''' </summary>
    Private atomicwt As Dictionary(Of String, Single)
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        InitializeTable()  'place table in between these 

    End Sub

    ''' <summary>
    ''' Builds a new dictionary on each call. Dictionary.Add throws ArgumentException on a repeated
    ''' key, so each symbol may appear only once or construction fails. The default comparer is
    ''' case-sensitive, so "Co" and "CO" are different keys.
    ''' </summary>
    Private Sub InitializeTable()
        'Dictionary constructor of string and Single as its elements

        atomicwt = New Dictionary(Of String, Single)
        'This initializes the dictionary allowing you to input items without defining it
        With atomicwt
            .Add("H", 1.00794)
            .Add("He", 4.0026)
            .Add("Li", 6.941)
            .Add("Be", 9.01218)
            .Add("B", 10.81)
            .Add("C", 12.0111)
            .Add("N", 14.0067)
            .Add("O", 15.9994)
            .Add("F", 18.998404)
            .Add("Ne", 20.179)
            .Add("Na", 22.98977)
            .Add("Mg", 24.305)
            .Add("Al", 26.98154)
            .Add("Si", 28.0855)
            .Add("P", 30.97376)
            .Add("S", 32.06)
            .Add("Cl", 35.453)
            .Add("Ar", 39.948)
            .Add("K", 39.0983)
            .Add("Ca", 40.08)
            .Add("Sc", 44.9559)
            .Add("Ti", 47.88)
            .Add("V", 50.9415)
            .Add("Cr", 51.996)
            .Add("Mn", 54.938)
            .Add("Fe", 55.847)
            .Add("Co", 58.9332)
            .Add("Ni", 58.69)
            .Add("Cu", 63.546)
            .Add("Zn", 65.39)
            .Add("Ga", 69.72)
            .Add("Ge", 72.59)
            .Add("As", 74.9216)
            .Add("Se", 78.96)
            .Add("Br", 79.904)
            .Add("Kr", 83.8)
            .Add("Rb", 85.4678)
            .Add("Sr", 87.62)
            .Add("Y", 88.9059)
            .Add("Zr", 91.224)
            .Add("Nb", 92.9064)
            .Add("Mo", 95.94)
            .Add("Tc", 98.0)
            .Add("Ru", 101.07)
            .Add("Rh", 102.906)
            .Add("Pd", 106.42)
            .Add("Ag", 107.868)
            .Add("Cd", 112.41)
            .Add("In", 114.82)
            .Add("Sn", 118.71)
            .Add("Sb", 121.75)
            .Add("Te", 127.6)
            .Add("I", 126.905)
            .Add("Xe", 131.293)
            .Add("Cs", 132.905)
            .Add("Ba", 137.33)
            .Add("La", 138.906)
            .Add("Ce", 140.12)
            .Add("Pr", 140.908)
            .Add("Nd", 144.24)
            .Add("Pm", 145.0)
            .Add("Sm", 150.36)
            .Add("Eu", 151.96)
            .Add("Gd", 157.25)
            .Add("Tb", 158.925)
            .Add("Dy", 162.5)
            .Add("Ho", 164.93)
            .Add("Er", 167.26)
            .Add("Tm", 168.934)
            .Add("Yb", 173.04)
            .Add("Lu", 174.967)
            .Add("Hf", 178.49)
            .Add("Ta", 180.948)
            .Add("W", 183.85)
            .Add("Re", 186.207)
            .Add("Os", 190.2)
            .Add("Ir", 192.22)
            .Add("Pt", 195.08)
            .Add("Au", 196.967)
            .Add("Hg", 200.59)
            .Add("Tl", 204.383)
            .Add("Pb", 207.2)
            .Add("Bi", 208.98)
            .Add("Po", 209.0)
            .Add("At", 210.0)
            .Add("Rn", 222.0)
            .Add("Fr", 223.0)
            .Add("Ra", 226.025)
            .Add("Ac", 227.028)
            .Add("Th", 232.038)
            .Add("Pa", 231.036)
            .Add("U", 238.029)
            .Add("Np", 237.048)
            .Add("Pu", 244.06)
            .Add("Am", 243.0)
            .Add("Cm", 247.0)
            .Add("Bk", 247.0)
            .Add("Cf", 251.0)
            .Add("Es", 252.0)
            .Add("Fm", 257.0)
            .Add("Md", 258.0)
            .Add("No", 259.0)
            .Add("Lr", 260.0)
            .Add("Rf", 267.0)
            .Add("Db", 268.0)
            .Add("Sg", 271.0)
            .Add("Bh", 272.0)
            .Add("Hs", 270.0)
            .Add("Mt", 276.0)
            .Add("Ds", 281.0)
            .Add("Rg", 280.0)
            .Add("Cn", 285.0)
            .Add("Uut", 284.0)
            .Add("Fl", 289.0)
            .Add("Uup", 288.0)
            .Add("Lv", 293.0)
            .Add("Uus", 294.0)
            .Add("Uuo", 294.0)
            ' The parser appends lowercase letters to the current symbol. A key that starts in
            ' lowercase therefore matches only when the whole input is those letters, with any
            ' digits added.
            .Add("alginate", 50000) 'ha ha alginate isnt a chemical elem.
            .Add("insulin", 5808)
            .Add("profname", 33) 'I dont know if this is believeable xD
            .Add("boob", 8008)
            .Add("boobs", 80085)
        End With
    End Sub

    'This function will take the formula and calculate for its weight
    Public Function CalculateWeight(ByVal formula As String) As Single
        ' The total is a Single, so sums carry single precision. For example, H2O gives about
        ' 18.01528 (2 × 1.00794 + 15.9994).
        Dim totWeight = 0.0F

        'part of the formula code
        Dim element As String = String.Empty
        ' Holds the count's digits as text until the next capital letter or the end of the input
        ' closes the current symbol.
        Dim numeric As String = String.Empty
        Dim atomcnt As Integer = 0

        'part of the algorithm
        For Each ch As Char In formula.ToCharArray
            If Char.IsLetter(ch) Then  'checks for letter
                If Char.IsLower(ch) Then
                    element &= ch 'this is for elements w/ 2 alphabets
                Else
                    If Not String.IsNullOrEmpty(element) Then
                        ' An empty count, or one too large for Integer, fails TryParse and is
                        ' treated as 1.
                        If Not Integer.TryParse(numeric, atomcnt) Then 'converts the count to a number
                            atomcnt = 1
                        End If
                        ' Cleared here so the next symbol's digits are not appended to this one's.
                        numeric = String.Empty
                        ' An unknown symbol throws KeyNotFoundException, which Button7_Click
                        ' catches.
                        Dim weight = atomicwt(element) * atomcnt 'parse the number to the key
                        totWeight = totWeight + weight

                    End If

                    ' Starts the new symbol from the capital letter. Any lowercase letters that
                    ' follow extend it, as in C then l giving Cl.
                    element = ch
                End If

            Else
                ' All other characters, such as parentheses, are ignored. For example, "(OH)2" is
                ' weighed as one O plus two H.
                If Char.IsNumber(ch) Then
                    numeric &= ch
                End If
            End If
        Next ch

        ' Adds the final symbol, which no later capital letter closed.
        If Not String.IsNullOrEmpty(element) Then
            If Not Integer.TryParse(numeric, atomcnt) Then
                atomcnt = 1
            End If
            Dim weight = atomicwt(element) * atomcnt
            totWeight = totWeight + weight

        End If

        Return totWeight

    End Function

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Try
            ' The result is formatted as text with Single.ToString in the current culture.
            TextBox38.Text = CalculateWeight(TextBox37.Text).ToString
        Catch ex As KeyNotFoundException
            ' A symbol missing from atomicwt is bad input, so it is shown in place of a weight.
            TextBox38.Text = "Unknown"
        End Try
    End Sub

    Private Sub ReturnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReturnToolStripMenuItem.Click
        ' Hides rather than closes, so this same instance can be shown again. Form1 here is the
        ' project's default form instance.
        Me.Hide()
        Form1.Show()
    End Sub

    Private Sub f3close(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Hide()
        Form1.Show()
    End Sub

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub TextBox37_TextChanged(sender As Object, e As EventArgs) Handles TextBox37.TextChanged
        ' Only an exact, case-sensitive match of the whole box triggers Process.Start, and it runs
        ' on each text change that makes the box equal that string.
        If TextBox37.Text = "profname" Then
            Process.Start("http://profile.example/citations?user=example&hl=en")
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub
End Class

' A basic four-operation calculator form. Digit and point buttons build the current number as text
' in Num and echo it to the label. An operator button stores that number as v1 and records the
' pending operator. The equals button parses Num into v2, asks ejecutoCalculo for the result text
' and clears the pending state. When an operator arrives while another is still pending, the form
' first runs equals, so operations are worked out strictly left to right.
Namespace CalculadoraBasica
Public Class Form1

    ''' <summary>
    ''' v1 and v2 are the left and right operands, and res is the last result, which the operator
    ''' buttons read back after chaining; Num holds the typed digits and ope the pending operator
    ''' symbol.
    ''' </summary>
    Private v1, v2, res As Double
    Private Num, ope As String

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        v1 = 0
        v2 = 0
        res = 0
        Num = ""
        ' The clear button also calls this, and ope is not set here.
        lblScreen.Text = "0"
    End Sub

    'Función para añadir números y puntos:

    'Números
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Every digit button appends its own caption, so the label text on the button decides
        ' which digit is added.
        Num = Num & Button1.Text
        lblScreen.Text = Num
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Num = Num & Button2.Text
        lblScreen.Text = Num
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Num = Num & Button3.Text
        lblScreen.Text = Num
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Num = Num & Button4.Text
        lblScreen.Text = Num
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Num = Num & Button5.Text
        lblScreen.Text = Num
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Num = Num & Button6.Text
        lblScreen.Text = Num
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Num = Num & Button7.Text
        lblScreen.Text = Num
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Num = Num & Button8.Text
        lblScreen.Text = Num
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Num = Num & Button9.Text
        lblScreen.Text = Num
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Num = Num & Button10.Text
        lblScreen.Text = Num
    End Sub

    'Punto
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' A number takes one point, and a point typed first reads as 0.
        If Num.Contains(Button11.Text) Then Return
        If Num = "" Then Num = "0"
        Num = Num & Button11.Text
        lblScreen.Text = Num
    End Sub

    'Fin de función de números y puntos

    'Función de Operadores

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' A number typed after a pending operator works that operation out first, so
        ' 2 + 3 * 4 = gives 20.
        If Num <> "" AndAlso ope <> "" Then
            Button17_Click(sender, e)
            v1 = res
        End If
        If Num <> "" Then
            ' With no number typed, v1 keeps its value and the press only swaps the pending
            ' operator; after chaining, Num is already empty, so v1 stays equal to res.
            v1 = Convert.ToDouble(Num, CultureInfo.InvariantCulture)
        End If
        ' Zeroing v2 means equals with no second number uses 0, so 5 + = shows 5.
        v2 = 0
        ope = "+"
        Num = ""

    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' Same steps as the + button, differing only in the operator stored; the / and * buttons
        ' follow the same pattern.
        If Num <> "" AndAlso ope <> "" Then
            Button17_Click(sender, e)
            v1 = res
        End If
        If Num <> "" Then
            v1 = Convert.ToDouble(Num, CultureInfo.InvariantCulture)
        End If
        v2 = 0
        ope = "-"
        Num = ""
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If Num <> "" AndAlso ope <> "" Then
            Button17_Click(sender, e)
            v1 = res
        End If
        If Num <> "" Then
            v1 = Convert.ToDouble(Num, CultureInfo.InvariantCulture)
        End If
        v2 = 0
        ope = "/"
        Num = ""
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        If Num <> "" AndAlso ope <> "" Then
            Button17_Click(sender, e)
            v1 = res
        End If
        If Num <> "" Then
            v1 = Convert.ToDouble(Num, CultureInfo.InvariantCulture)
        End If
        v2 = 0
        ope = "*"
        Num = ""
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' If no number was typed, v2 keeps its current value, which is 0 after an operator press.
        If Num <> "" Then
            v2 = Convert.ToDouble(Num, CultureInfo.InvariantCulture)
        End If
        lblScreen.Text = ejecutoCalculo(ope)
        ' Clearing the state lets the next digits start a fresh number while the label still shows
        ' the result.
        v1 = 0
        v2 = 0
        Num = ""
        ope = ""

    End Sub

    'Ejecutamos el cálculo

    Public Function ejecutoCalculo(ByVal o As String) As String
        ' An empty or unknown operator matches no case, so "0" is returned and res is left
        ' unchanged.
        Dim resultado As String = "0"

        Select Case o
            Case "+"
                res = v1 + v2
                resultado = res.ToString
            Case "-"
                res = v1 - v2
                resultado = res.ToString
            Case "*"
                res = v1 * v2
                resultado = res.ToString
            Case "/"
                ' This is Double division, so dividing by zero raises no exception; the result is
                ' infinity or NaN, and that text is what gets shown.
                res = v1 / v2
                resultado = res.ToString
        End Select
        Return resultado
    End Function

    'Botón de borrar

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Call Form1_Load(sender, e)
    End Sub
End Class
End Namespace

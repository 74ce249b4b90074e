' Shows ten names kept in a form-level array, filled when the form loads, in the output text box
' in response to button clicks. Each handler replaces the box's contents: forward and reverse list
' all ten names one per line, while first, last, middle and random show a single name. The load
' handler must run before any button is used, because array entries start out as Nothing.
Option Strict On
Option Explicit On 

Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Randomize() 'seeds Rnd from the clock, so each start gives other random elements
    End Sub

    ''' <summary>
    ''' Upper bound 9 gives ten slots, 0 through 9, and the handlers below hard-code those bounds.
    ''' </summary>
    Dim strNames(9) As String

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        strNames(0) = "George Washington"
        strNames(1) = "Martha Washington"
        strNames(2) = "Abraham Lincoln"
        strNames(3) = "Mary Lincoln"
        strNames(4) = "John F. Kennedy"
        strNames(5) = "Jacqueline Kennedy"
        strNames(6) = "Dwight D. Eisenhower"
        strNames(7) = "Mamie Eisenhower"
        strNames(8) = "Harry Truman"
        strNames(9) = "Bess Truman"

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtOut.Text = ""
    End Sub

    Private Sub btnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click
        ' Clearing first means repeated clicks show one list rather than growing the text.
        txtOut.Text = ""
        For i As Integer = 0 To 9
            txtOut.AppendText(strNames(i) & vbNewLine)
        Next
    End Sub

    Private Sub btnReverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReverse.Click
        txtOut.Text = ""
        For i As Integer = 9 To 0 Step -1
            txtOut.AppendText(strNames(i) & vbNewLine)
        Next
    End Sub

    Private Sub btnFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst.Click
        txtOut.Text = strNames(0)
    End Sub

    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        txtOut.Text = strNames(9)
    End Sub

    Private Sub btnMiddle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMiddle.Click
        ' Index 5 is the sixth of ten entries, "Jacqueline Kennedy".
        txtOut.Text = strNames(5)
    End Sub

    Private Sub btnRandom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRandom.Click
        Dim intRandom As Integer
        ' Rnd returns a value from 0 up to but not including 1, so scaling by 10 and truncating
        ' gives 0 through 9; for example, 0.73 becomes 7.3, then 7, which is "Mamie Eisenhower".
        intRandom = CInt(Fix(Rnd() * 10)) 'generates single value for each click
        txtOut.Text = strNames(intRandom)
    End Sub
End Class

Option Strict On
Option Explicit On 

Public Class Form1Tests

    ''' <summary>
    ''' The ten names the tests expect Form1 to hold, in the same order; the forward, reverse,
    ''' middle and last expectations are all built from this list.
    ''' </summary>
    Shared ReadOnly strNames() As String = {"George Washington", "Martha Washington", "Abraham Lincoln", "Mary Lincoln",
        "John F. Kennedy", "Jacqueline Kennedy", "Dwight D. Eisenhower", "Mamie Eisenhower", "Harry Truman", "Bess Truman"}

    ''' <summary>
    ''' Clicks the named button of a shown Form1 and returns what txtOut then holds.
    ''' </summary>
    Private Shared Function ClickButton(ByVal frm As varSSLoop.Form1, ByVal strButton As String) As String
        ' An unknown control name or a control that is not a Button makes this line throw, so a
        ' renamed control fails the test rather than passing quietly.
        CType(frm.Controls(strButton), Button).PerformClick()
        Return frm.Controls("txtOut").Text
    End Function

    Private Shared Function ShowForm() As varSSLoop.Form1
        Dim frm As New varSSLoop.Form1()
        ' The form must be shown because PerformClick raises Click only on a button that can be
        ' selected.
        frm.Show()
        Return frm
    End Function

    <Fact>
    Public Sub Start_ShowsTitleAndLoadsNames()
        Using frm As varSSLoop.Form1 = ShowForm()
            Assert.Equal("Looping through an array", frm.Text)
            ' btnFirst returning the first name shows the array is already filled once the form
            ' starts.
            Assert.Equal("George Washington", ClickButton(frm, "btnFirst"))
        End Using
    End Sub

    <Fact>
    Public Sub Forward_ListsNamesInOrderAndReplacesEarlierOutput()
        Using frm As varSSLoop.Form1 = ShowForm()
            ' The first click fills the output, so the second result equals one single listing
            ' only if the handler replaces the text instead of adding to it.
            ClickButton(frm, "btnForward")
            Assert.Equal(String.Join(vbNewLine, strNames) & vbNewLine, ClickButton(frm, "btnForward"))
        End Using
    End Sub

    <Fact>
    Public Sub Reverse_ListsNamesFromLastToFirst()
        Using frm As varSSLoop.Form1 = ShowForm()
            ' LINQ Reverse yields a new sequence and leaves the shared strNames array in order for
            ' the other tests.
            Assert.Equal(String.Join(vbNewLine, strNames.Reverse()) & vbNewLine, ClickButton(frm, "btnReverse"))
        End Using
    End Sub

    <Fact>
    Public Sub Clear_EmptiesOutput()
        Using frm As varSSLoop.Form1 = ShowForm()
            ClickButton(frm, "btnForward")
            Assert.Equal("", ClickButton(frm, "btnClear"))
        End Using
    End Sub

    ''' <summary>
    ''' With ten names, index 9 gives the last name and index 5 (the sixth) gives the middle one.
    ''' </summary>
    <Theory>
    <InlineData("btnLast", "Bess Truman")>
    <InlineData("btnMiddle", "Jacqueline Kennedy")>
    Public Sub SingleElement_ShowsNameAtItsIndex(ByVal strButton As String, ByVal strExpected As String)
        Using frm As varSSLoop.Form1 = ShowForm()
            Assert.Equal(strExpected, ClickButton(frm, strButton))
        End Using
    End Sub

    <Fact>
    Public Sub Random_ShowsOneNameEachClick()
        Using frm As varSSLoop.Form1 = ShowForm()
            For i As Integer = 1 To 20
                ' Each click must give exactly one whole name, never an empty string or a full
                ' listing.
                Assert.Contains(ClickButton(frm, "btnRandom"), strNames)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Random_GivesOtherNamesOnEachStart()
        ' A new thread starts Visual Basic's generator afresh, as a new start of the program does.
        Dim strRuns(1) As String
        For intRun As Integer = 0 To 1
            ' Copying the loop variable gives the lambda this run's own index.
            Dim intThis As Integer = intRun
            Dim thrRun As New Threading.Thread(
                Sub()
                    Using frm As varSSLoop.Form1 = ShowForm()
                        For i As Integer = 1 To 20
                            strRuns(intThis) &= ClickButton(frm, "btnRandom") & vbNewLine
                        Next
                    End Using
                End Sub)
            thrRun.Start()
            ' Join makes the two runs take place one after the other and finish before the results
            ' are compared.
            thrRun.Join()
            Threading.Thread.Sleep(100) 'Randomize reads a clock that ticks a few milliseconds apart
        Next
        ' Twenty draws matching by chance is unlikely, so equal strings mean both runs started the
        ' generator the same way.
        Assert.NotEqual(strRuns(0), strRuns(1))
    End Sub
End Class

Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Checks that Form1 recalculates its two results from its inputs. Each test opens a shown form,
''' sets controls looked up by name, and reads the text of hb1 and hb3 after every change. The
''' expected values are whole-number strings, so the tests check the displayed output.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' Show runs before returning so the results are already filled when a test first reads them;
    ''' callers dispose the form through Using.
    ''' </summary>
    Private Shared Function Shown() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    Private Shared Sub AssertResults(form As Form1, day1 As String, day5 As String)
        Assert.Equal(day1, form.Controls("hb1").Text)
        Assert.Equal(day5, form.Controls("hb3").Text)
    End Sub

    <Fact>
    Public Sub StartFillsBothResultsForTheDefaults()
        Using form = Shown()
            AssertResults(form, "106", "97")
        End Using
    End Sub

    <Fact>
    Public Sub EachEditRecalculatesBothResults()
        Using form = Shown()
            ' Edits are never reset, so each later expectation includes every change made above
            ' it.
            CType(form.Controls("hb0"), NumericUpDown).Value = 100
            AssertResults(form, "92", "83")
            CType(form.Controls("bmi"), NumericUpDown).Value = 30
            AssertResults(form, "94", "84")
            CType(form.Controls("blood"), NumericUpDown).Value = 500
            AssertResults(form, "114", "104")
            ' Cementless fixation takes 2.12 off day 1; day 5 has no such term.
            CType(form.Controls("fix"), CheckBox).Checked = True
            AssertResults(form, "112", "104")
            CType(form.Controls("sex"), CheckBox).Checked = True
            AssertResults(form, "114", "104")
        End Using
    End Sub

    <Fact>
    Public Sub UntickingABoxTakesItsTermAway()
        Using form = Shown()
            CType(form.Controls("sex"), CheckBox).Checked = True
            CType(form.Controls("fix"), CheckBox).Checked = True
            ' Results are whole numbers, so ticking sex adds 3 to day 1 here but 2 in the test
            ' above.
            AssertResults(form, "107", "97")
            CType(form.Controls("sex"), CheckBox).Checked = False
            AssertResults(form, "104", "97")
            CType(form.Controls("fix"), CheckBox).Checked = False
            AssertResults(form, "106", "97")
        End Using
    End Sub
End Class

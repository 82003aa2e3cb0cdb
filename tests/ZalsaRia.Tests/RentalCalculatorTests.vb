Imports System.Windows.Forms
Imports Xunit

' One class, so that xunit runs the window tests one after another.
Public Class RentalCalculatorTests

    ''' <summary>
    ''' Run blocks until the program's message loop ends, so the checks happen from an Idle handler
    ''' while that loop is running.
    ''' </summary>
    <Fact>
    Public Sub StartOpensTheCalculatorInWavecrestAndExitEndsTheProgram()
        Dim opened As ZalsaRia.frmRenvoZa_bp = Nothing
        Dim building As String = Nothing
        Dim onIdle As EventHandler =
            Sub(sender, e)
                ' Idle fires many times; the Nothing check makes the handler act only once, on the
                ' first open form.
                If opened Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                    ' If that form is another type, TryCast yields Nothing, building stays Nothing
                    ' and the asserts below fail instead of this line throwing.
                    opened = TryCast(Application.OpenForms(0), ZalsaRia.frmRenvoZa_bp)
                    building = opened?.cbobuilding.Text
                    ' Clicking exit is what lets Run return; without it the test would hang.
                    opened?.btnexit.PerformClick()
                End If
            End Sub
        AddHandler Application.Idle, onIdle
        Try
            Call New ZalsaRia.My.MyApplication().Run(New String() {})
        Finally
            ' Removed in Finally so the handler cannot fire during later tests in this class.
            RemoveHandler Application.Idle, onIdle
        End Try
        Assert.NotNull(opened)
        Assert.Equal("Wavecrest", building)
        Assert.True(opened.IsDisposed)
    End Sub

    Private Shared Function ClickCalculateRent(baseRent As String, building As String,
                                               fireplace As Boolean, nonSmoking As Boolean) As String
        ' Using disposes the form after its result is read, so each call starts from a new window.
        Using form As New ZalsaRia.frmRenvoZa_bp()
            form.Show()
            form.txtbaserent.Text = baseRent
            form.cbobuilding.Text = building
            form.chkfireplace.Checked = fireplace
            form.chknonsmok.Checked = nonSmoking
            form.btncalcrent.PerformClick()
            Return form.lblfinalamt.Text
        End Using
    End Function

    ''' <summary>
    ''' The rows fix each adjustment: Shoreline adds 140, a fireplace 27 and non-smoking subtracts
    ''' 11, so the last row gives 500 + 140 + 27 - 11 = 656.
    ''' </summary>
    <Theory>
    <InlineData("500", "Wavecrest", False, False, "500")>
    <InlineData("500", "Shoreline", False, False, "640")>
    <InlineData("500", "Wavecrest", True, False, "527")>
    <InlineData("500", "Wavecrest", False, True, "489")>
    <InlineData("500", "Shoreline", True, True, "656")>
    Public Sub CalculateRentAddsEachAdjustmentToTheBaseRent(baseRent As String, building As String,
                                                           fireplace As Boolean, nonSmoking As Boolean,
                                                           expected As String)
        Assert.Equal(expected, ClickCalculateRent(baseRent, building, fireplace, nonSmoking))
    End Sub

    <Fact>
    Public Sub CalculateRentWithEmptyBaseRentShowsAMessageInsteadOfCrashing()
        Dim dialogShown As Boolean = False
        Dim onIdle As EventHandler =
            Sub(sender, e)
                ' Any open form other than the calculator is taken to be the message; closing it
                ' lets PerformClick return.
                For Each open As Form In Application.OpenForms
                    If TypeOf open IsNot ZalsaRia.frmRenvoZa_bp Then
                        dialogShown = True
                        open.Close()
                        Exit For
                    End If
                Next
            End Sub
        AddHandler Application.Idle, onIdle
        Try
            ClickCalculateRent("", "Shoreline", True, False)
        Finally
            RemoveHandler Application.Idle, onIdle
        End Try
        Assert.True(dialogShown)
    End Sub

End Class

''' <summary>
''' Drives the real ChapHashChecker window: values go into its controls, focus moves and the
''' button is clicked, and the results are read back from its controls.
''' </summary>
Public Class ChapHashCheckerTests

    Private Shared Function ShowForm() As ChapHashChecker
        Dim form As New ChapHashChecker()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Shared Sub FocusOn(ByVal box As Control)
        box.Focus()
        Application.DoEvents()
    End Sub

    Private Shared Sub Make(ByVal form As ChapHashChecker, ByVal id As Integer, ByVal password As String, ByVal challenge As String)
        form.numID.Value = id
        form.txtPassword.Text = password
        form.txtChallenge.Text = challenge
        form.cmdMake.PerformClick()
    End Sub

    ''' <summary>
    ''' Runs the action while a timer closes each warning box it opens, and gives their count. The
    ''' warning box is modal: the timer ticks inside its loop.
    ''' </summary>
    Private Shared Function CountWarnings(ByVal form As Form, ByVal action As Action) As Integer
        Dim warnings As Integer = 0
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                                            warnings += 1
                                            box.Close()
                                        Next
                                    End Sub
            closer.Start()
            action()
        End Using
        Return warnings
    End Function

    <Fact>
    Public Sub MakeJoinsIdPasswordAndChallengeAndHashesThem()
        Using form As ChapHashChecker = ShowForm()
            Make(form, 1, "pass", "01-ab:ff 10")
            Assert.Equal("01-70-61-73-73-01-ab-ff-10", form.txtMargedHex.Text)
            Assert.Equal(9D, form.numByte.Value)
            Assert.Equal("a8-a1-96-7f-80-96-73-b6-cf-6e-2b-95-0e-6c-e6-79", form.txtMD5Hash.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChallengeSeparatorsArePaddedTruncatedAndRepeatsSkipped()
        Using form As ChapHashChecker = ShowForm()
            Make(form, 0, "", "f--abc::1__10  7- :2")
            Assert.Equal("00-0f-bc-01-10-07-02", form.txtMargedHex.Text)
            Assert.Equal(7D, form.numByte.Value)

            ' A token that is not hex warns and leaves the last result in place.
            Assert.Equal(1, CountWarnings(form, Sub() Make(form, 0, "", "01-zz")))
            Assert.Equal("00-0f-bc-01-10-07-02", form.txtMargedHex.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LeavingIdNumberWritesItsHex()
        Using form As ChapHashChecker = ShowForm()
            FocusOn(form.numID)
            form.numID.Value = 171
            FocusOn(form.txtPassword)
            Assert.Equal("ab", form.txtID_HEX.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LeavingHexBoxSetsIdNumberOrWarns()
        Using form As ChapHashChecker = ShowForm()
            FocusOn(form.txtID_HEX)
            form.txtID_HEX.Text = "ff"
            FocusOn(form.txtPassword)
            Assert.Equal(255D, form.numID.Value)

            FocusOn(form.txtID_HEX)
            form.txtID_HEX.Text = "zz"
            Assert.Equal(1, CountWarnings(form, Sub() FocusOn(form.txtPassword)))
            Assert.Equal(255D, form.numID.Value)
            ' The handler put focus back in the hex box: valid text keeps closing the form from
            ' raising a second warning after the timer is gone.
            form.txtID_HEX.Text = "ff"
        End Using
    End Sub

End Class

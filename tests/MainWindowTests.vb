Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the main window as a user does: a field is filled, then left; a button is clicked and
''' the windows it opens are answered. 3D begins behind the licence, by checking optDimension(1)
''' as FormInit does after a valid key. No test makes a key or stores a licence.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the test class for each test, so every test gets its own
    ''' fresh form, shown here and disposed in Dispose.
    ''' </summary>
    Private ReadOnly Form As New frmVectorMath()

    Public Sub New()
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    Private Sub Type(ByVal Index As Short, ParamArray Values() As String)
        For Each Value As String In Values
            Form.txtCoord(Index).Text = Value
            ' OnLeave is protected on Control, so reflection calls it to raise Leave without
            ' moving focus. The box's array passes that event on with the box as sender. Each
            ' further value goes to the next index, so Type(0, "3", "4") fills boxes 0 and 1 and
            ' leaves each in turn.
            GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Form.txtCoord(Index), {EventArgs.Empty})
            Index = Index + 1
        Next
    End Sub

    Private Sub Unlock3D()
        ' The option is enabled first, as it is after a valid key, because StartsUnlicensedIn2D
        ' shows it starts disabled.
        Form.optDimension(1).Enabled = True
        Form.optDimension(1).Checked = True
    End Sub

    Private Function Coords(ParamArray Indexes() As Short) As String()
        Return Indexes.Select(Function(I) Form.txtCoord(I).Text).ToArray()
    End Function

    Private Function Results(ParamArray Indexes() As Short) As String()
        Return Indexes.Select(Function(I) Form.txtMath(I).Text).ToArray()
    End Function

    ''' <summary>
    ''' Clicks Upgrade and answers the windows it opens: each input box with the next answer
    ''' (Nothing cancels it), each message box with OK. Returns how many message boxes came.
    ''' </summary>
    Private Function ClickUpgrade(ParamArray Answers() As String) As Integer
        Dim Asked, Messages As Integer
        ' A Windows Forms Timer ticks on the UI thread through the message loop. The modal windows
        ' opened by the click run that loop, so ticks still come while PerformClick is blocked
        ' inside one.
        Dim Answerer As New Timer With {.Interval = 100}
        AddHandler Answerer.Tick,
            Sub()
                ' ToList takes a snapshot because closing a dialog changes Application.OpenForms
                ' during the loop. The filter skips the main window and hidden forms.
                For Each Dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(F) F.Visible AndAlso F IsNot Form).ToList()
                    Dim Box As TextBox = Dialog.Controls.OfType(Of TextBox)().FirstOrDefault()
                    ' A visible dialog with no TextBox is counted as a message box. One with a
                    ' TextBox takes the next entry of Answers in order.
                    If Box Is Nothing Then
                        Messages += 1
                    ElseIf Answers(Asked) Is Nothing Then
                        ' Asked still moves on, so later answers stay lined up with later input
                        ' boxes.
                        Asked += 1
                        Dialog.Close()
                        ' The dialog is already closed, so there is no OK button to press.
                        Continue For
                    Else
                        Box.Text = Answers(Asked)
                        Asked += 1
                    End If
                    ' First throws if no button reads "OK", so a dialog with other captions is not
                    ' answered.
                    Dialog.Controls.OfType(Of Button)().First(Function(B) B.Text = "OK").PerformClick()
                Next
            End Sub
        Answerer.Start()
        Try
            Form.cmdUpgrd.PerformClick()
        Finally
            ' Disposing in Finally stops the timer even if the click throws, so it cannot answer
            ' windows in a later test.
            Answerer.Dispose()
        End Try
        Return Messages
    End Function

    <Fact>
    Public Sub StartsUnlicensedIn2D()
        Assert.Equal("Vector Math", Form.Text)
        Assert.True(Form.cmdUpgrd.Visible)
        Assert.False(Form.optDimension(1).Enabled)
        Assert.True(Form.optDimension(0).Checked)
        Assert.False(Form.txtCoord(2).Visible)
    End Sub

    <Fact>
    Public Sub CartesianEntryFillsTheOtherSystemsAndIsBold()
        Type(0, "3", "4")
        ' (3, 4) has length 5 and angle atan(4/3) = 53.13 degrees. In 2D the cylindrical and
        ' spherical boxes show the same pair.
        Assert.Equal({"5.000", "53.13", "5.000", "53.13"}, Coords(3, 4, 6, 7))
        Assert.True(Form.txtCoord(0).Font.Bold)
        Assert.False(Form.txtCoord(3).Font.Bold)
    End Sub

    <Fact>
    Public Sub CylindricalEntryFillsTheOtherSystems()
        Type(12, "5", "30")
        ' 5·cos 30° = 4.330 and 5·sin 30° = 2.500.
        Assert.Equal({"4.330", "2.500", "5.000", "30.00"}, Coords(9, 10, 15, 16))
        Assert.True(Form.txtCoord(12).Font.Bold)
    End Sub

    <Fact>
    Public Sub SphericalEntryFillsTheOtherSystemsIn3D()
        Unlock3D()
        Type(6, "6", "0", "60")
        ' r = 6, azimuth 0, polar 60°: x = 6·sin 60° = 5.196, y = 0 and z = 6·cos 60° = 3. The
        ' cylindrical radius is also 5.196.
        Assert.Equal({"5.196", "0.0000", "3.000", "5.196", "3.000"}, Coords(0, 1, 2, 3, 5))
    End Sub

    <Fact>
    Public Sub VectorMathOfAAndBIn2D()
        Type(0, "3", "4")
        Type(9, "1", "2")
        ' A + B = (4, 6), length √52 = 7.211, direction 56.31°. A.B = 3 + 8 = 11, and cos θ = 11 /
        ' (5·√5) gives 10.30°.
        Assert.Equal({"4.000", "6.000", "7.211", "56.31", "10.30", "11.00"}, Results(0, 1, 3, 4, 18, 19))
    End Sub

    <Fact>
    Public Sub VectorMathOfAAndBIn3DIncludesTheCrossProduct()
        Unlock3D()
        Type(0, "1", "2", "3")
        Type(9, "4", "5", "6")
        Assert.Equal({"5.000", "7.000", "9.000", "32.00"}, Results(0, 1, 2, 19))
        ' (2·6 − 3·5, 3·4 − 1·6, 1·5 − 2·4) = (−3, 6, −3).
        Assert.Equal({"-3.000", "6.000", "-3.000"}, Results(9, 10, 11))
    End Sub

    <Fact>
    Public Sub AngleUnitConvertsShownAnglesAndLaterResults()
        Type(0, "3", "4")
        Form.optAng(1).Checked = True
        ' 53.13° is 0.9273 rad.
        Assert.Equal(0.9273, CDbl(Form.txtCoord(4).Text), 3)
        Type(9, "1", "2")
        ' The 10.30° angle between A and B is 0.1797 rad.
        Assert.Equal("0.1797", Form.txtMath(18).Text)
    End Sub

    <Fact>
    Public Sub DimensionSwitchShowsTheThirdComponentAndClearsTheResults()
        Type(0, "3", "4")
        Type(9, "1", "2")
        Unlock3D()
        Assert.True(Form.txtCoord(2).Visible)
        Assert.True(Form.txtMath(9).Visible)
        Assert.All(Results(0, 1, 3, 18, 19), Sub(Text) Assert.Equal("", Text))
        Form.optDimension(0).Checked = True
        Assert.False(Form.txtCoord(2).Visible)
        Assert.False(Form.txtMath(9).Visible)
    End Sub

    <Fact>
    Public Sub ErasingAFieldClearsThatVectorAndTheResults()
        Type(0, "3", "4")
        Type(9, "1", "2")
        Type(0, "")
        Assert.All(Coords(0, 1, 3, 4, 6, 7), Sub(Text) Assert.Equal("", Text))
        Assert.All(Results(0, 1, 18, 19), Sub(Text) Assert.Equal("", Text))
        Assert.Equal({"1", "2"}, Coords(9, 10))
    End Sub

    <Fact>
    Public Sub VectorOnTheNegativeYAxisIsAtMinus90Degrees()
        Type(0, "0", "-3")
        ' A zero x still gives a direction, with the sign of y kept.
        Assert.Equal({"3.000", "-90.00"}, Coords(3, 4))
    End Sub

    <Fact>
    Public Sub SphericalEntryIn2DTakesThePolarAngleAsARightAngle()
        Type(6, "5", "30")
        ' With the polar angle taken as 90°, its sine is 1, so the pair acts as plain polar
        ' coordinates.
        Assert.Equal({"4.330", "2.500", "5.000", "30.00"}, Coords(0, 1, 3, 4))
    End Sub

    <Fact>
    Public Sub VectorsTypedIn2DInCylindricalOrSphericalLieInThePlaneAfterTheSwitchTo3D()
        Form.optAng(1).Checked = True
        Type(3, "2", "0.5")
        Type(15, "2", "0.5")
        Unlock3D()
        ' 1.571 is π/2: a vector typed in 2D lies in the plane, so its polar angle is a right
        ' angle.
        Assert.Equal(1.571, CDbl(Form.txtCoord(8).Text), 3)
        Assert.Equal(1.571, CDbl(Form.txtCoord(17).Text), 3)
    End Sub

    <Fact>
    Public Sub NegativeScalarProductTakesItsDigitsByMagnitude()
        Type(0, "30", "40")
        Type(9, "-30", "-50")
        ' 30·(−30) + 40·(−50) = −2900. Its magnitude is above 1000, so it shows with no decimals.
        Assert.Equal("-2900", Form.txtMath(19).Text)
    End Sub

    <Fact>
    Public Sub OppositeVectorsAreAt180Degrees()
        Type(0, "1", "1")
        Type(9, "-1", "-1")
        ' A.B = −2 and both lengths are √2, so the cosine is −1 and the angle is π, which shows as
        ' 180.00.
        Assert.Equal("180.00", Form.txtMath(18).Text)
    End Sub

    <Fact>
    Public Sub AngleUnitConvertsTheAngleBetweenAAndB()
        Type(0, "30", "40")
        Type(9, "-30", "-50")
        Form.optAng(1).Checked = True
        ' cos θ = −2900 / (50·√3400) ≈ −0.9947, which gives 3.0385 rad.
        Assert.Equal(3.0385, CDbl(Form.txtMath(18).Text), 3)
    End Sub

    <Fact>
    Public Sub AngleUnitSwitchAfterResultsWereClearedLeavesThemEmpty()
        Type(0, "3", "4")
        Type(9, "1", "2")
        Unlock3D()
        Form.optAng(2).Checked = True
        Assert.All(Results(4, 7, 8, 18), Sub(Text) Assert.Equal("", Text))
        ' 53.13° × 200 / 180 = 59.03 grads.
        Assert.Equal(59.03, CDbl(Form.txtCoord(4).Text), 2)
    End Sub

    <Fact>
    Public Sub InfoOpensBothTabsWithText()
        Form.cmdInfo.PerformClick()
        Dim Info As frmVectInfo = frmVectInfo.DefInstance
        Try
            Assert.True(Info.Visible)
            Assert.Equal("Information and Instructions", Info.Text)
            Assert.Contains("A×B", Info.RichTextBox2.Text)
            Assert.Contains("Upgrade", Info.RichTextBox1.Text)
        Finally
            Info.Close()
        End Try
    End Sub

    <Theory>
    <InlineData("someone@example.com", "XXXXXX", 1)>
    <InlineData("someone.example.com", "XXXXXX", 1)>
    <InlineData(Nothing, Nothing, 0)>
    Public Sub UpgradeRefusesAMadeUpKeyAndStoresNothing(ByVal EMail As String, ByVal Key As String, ByVal Messages As Integer)
        Try
            Assert.Equal(Messages, ClickUpgrade(EMail, Key))
            ' GetSetting returns the given default when nothing is stored, so "NONE" here means no
            ' user and no key were saved.
            Assert.Equal("NONE", GetSetting("VectorMath", "Startup", "User", "NONE"))
            Assert.Equal("NONE", GetSetting("VectorMath", "Startup", "Password", "NONE"))
            Assert.False(Form.optDimension(1).Enabled)
            Assert.True(Form.cmdUpgrd.Visible)
        Finally
            ' The stored settings are removed only when a user was saved, so a failing run leaves
            ' no licence for the next test.
            If GetSetting("VectorMath", "Startup", "User", "NONE") <> "NONE" Then DeleteSetting("VectorMath")
        End Try
    End Sub

End Class

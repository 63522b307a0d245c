''' <summary>
''' Drives the Triangulo form as a user does: types into its boxes, clicks its buttons, radios and
''' menu, and reads the boxes and labels back.
''' </summary>
Public Class TrianguloTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own form, and Dispose
    ''' releases it afterwards.
    ''' </summary>
    Private ReadOnly form As New Global.Triangulo.Triangulo

    Public Sub New()
        form.Show()                                 'PerformClick does nothing on a hidden form
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Find(ByVal name As String) As Control
        ' Passing True searches nested containers too; indexing the result with (0) throws when no
        ' control has that name, so a misspelt name fails the test at once.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Sub Click(ByVal name As String)
        ' Typed as Object so PerformClick binds late and works for both buttons and radio buttons;
        ' this call needs Option Strict Off.
        Dim target As Object = Find(name)
        target.PerformClick()
    End Sub

    Private Sub Enter(ByVal ParamArray boxesAndValues() As String)
        ' Arguments come in name, text pairs; an odd count makes the last i + 1 index out of
        ' range.
        For i = 0 To boxesAndValues.Length - 1 Step 2
            Find(boxesAndValues(i)).Text = boxesAndValues(i + 1)
        Next
    End Sub

    Private Function Read(ByVal name As String) As Double
        ' Parsing uses the current culture, so the decimal separator in the box must match it.
        Return Double.Parse(Find(name).Text)
    End Function

    Private Sub AssertBoxes(ByVal ParamArray boxesAndValues() As Object)
        For i = 0 To boxesAndValues.Length - 1 Step 2
            ' The precision argument rounds both values to 4 decimals before comparing, so 36.8699
            ' matches asin(3/5) = 36.86989... degrees.
            Assert.Equal(CDbl(boxesAndValues(i + 1)), Read(boxesAndValues(i)), 4)
        Next
    End Sub

    <Fact>
    Public Sub ThreeSidesGiveAnglesAreaAndRadii()
        Enter("txtSideA", "3", "txtSideB", "4", "txtSideC", "5")
        Click("cmdCalculate")
        ' For a 3-4-5 right triangle, area is 3·4/2 = 6, circumradius is half the hypotenuse, 2.5,
        ' and inradius is area over semiperimeter, 6/6 = 1.
        AssertBoxes("txtAngleA", 36.8699, "txtAngleB", 53.1301, "txtAngleC", 90,
                    "txtArea", 6, "txtCircumcircle", 2.5, "txtIncircle", 1)
    End Sub

    <Fact>
    Public Sub TwoSidesAndObtuseAngleBetweenGiveTheRest()
        Click("optSAS")
        Enter("txtSideB", "4", "txtSideC", "5", "txtAngleA", "120")
        Click("cmdCalculate")
        ' The side opposite the angle is sqrt(16 + 25 − 40·cos120°) = sqrt(61) ≈ 7.8102, and the
        ' area is ½·4·5·sin120° ≈ 8.6603.
        AssertBoxes("txtSideA", 7.8102, "txtAngleB", 26.3295, "txtAngleC", 33.6705,
                    "txtArea", 8.6603, "txtCircumcircle", 4.5092, "txtIncircle", 1.0304)
    End Sub

    <Fact>
    Public Sub OneSideAndTheAnglesAtItsEndsGiveTheRest()
        Click("optASA")
        Enter("txtSideA", "5", "txtAngleB", "60", "txtAngleC", "70")
        Click("cmdCalculate")
        ' Angle A is 180 − 60 − 70 = 50, and by the sine rule b = 5·sin60°/sin50° ≈ 5.6526.
        AssertBoxes("txtAngleA", 50, "txtSideB", 5.6526, "txtSideC", 6.1334,
                    "txtArea", 13.2792, "txtCircumcircle", 3.2635, "txtIncircle", 1.5822)
    End Sub

    <Fact>
    Public Sub SidesBreakingTheTriangleInequalityGiveNaN()
        ' 1 + 2 is less than 5, so no triangle has these sides.
        Enter("txtSideA", "1", "txtSideB", "2", "txtSideC", "5")
        Click("cmdCalculate")
        For Each name In {"txtAngleA", "txtAngleB", "txtAngleC", "txtArea", "txtCircumcircle", "txtIncircle"}
            Assert.True(Double.IsNaN(Read(name)), name)
        Next
    End Sub

    <Theory>
    <InlineData("optSSS", "txtSideA txtSideB txtSideC")>
    <InlineData("optSAS", "txtSideB txtSideC txtAngleA")>
    <InlineData("optASA", "txtSideA txtAngleB txtAngleC")>
    Public Sub ModeSetsWhichBoxesCanBeTypedIn(ByVal mode As String, ByVal editable As String)
        ' Selecting another radio first means the target click changes the checked state even when
        ' the target is the default choice.
        Click(If(mode = "optSSS", "optASA", "optSSS"))
        Click(mode)
        For Each name In {"txtSideA", "txtSideB", "txtSideC", "txtAngleA", "txtAngleB", "txtAngleC"}
            ' A box must be ReadOnly exactly when its name is missing from the space-separated
            ' list.
            Assert.Equal(Not editable.Split(" "c).Contains(name), CType(Find(name), TextBox).ReadOnly)
        Next
    End Sub

    <Theory>
    <InlineData("optBCA", "b c a ∠B ∠C ∠A")>
    <InlineData("optCAB", "c a b ∠C ∠A ∠B")>
    <InlineData("optABC", "a b c ∠A ∠B ∠C")>
    Public Sub PositionRelabelsWhileBoxesKeepTheirOrder(ByVal position As String, ByVal labels As String)
        Enter("txtSideA", "3", "txtSideB", "4", "txtSideC", "5")
        Click(If(position = "optABC", "optCAB", "optABC"))
        Click(position)
        Dim names = {"lblSideA", "lblSideB", "lblSideC", "lblAngleA", "lblAngleB", "lblAngleC"}
        ' Labels are compared in box order, while the boxes keep the 3, 4, 5 typed above.
        Assert.Equal(labels.Split(" "c), names.Select(Function(name) Find(name).Text))
        AssertBoxes("txtSideA", 3, "txtSideB", 4, "txtSideC", 5)
    End Sub

    <Fact>
    Public Sub ResetButtonAndMenuSetEveryBoxToZero()
        Dim boxes = {"txtSideA", "txtSideB", "txtSideC", "txtAngleA", "txtAngleB", "txtAngleC",
                     "txtArea", "txtCircumcircle", "txtIncircle"}
        For Each reset As Action In {Sub() Click("cmdReset"),
                                     Sub() CType(form.MainMenuStrip.Items("ファイルFToolStripMenuItem"), ToolStripMenuItem).DropDownItems("リセットRToolStripMenuItem").PerformClick()}
            Enter("txtSideA", "3", "txtSideB", "4", "txtSideC", "5")
            ' Calculating first fills the result boxes, so the reset has nonzero values to clear.
            Click("cmdCalculate")
            reset()
            For Each name In boxes
                ' The text itself is compared, so "0.0" or "0,0" would fail.
                Assert.Equal("0", Find(name).Text)
            Next
        Next
    End Sub
End Class

' Drives Form1 as the program shows it: types into its boxes, clicks its buttons, reads its boxes.
Public Class Form1Tests
  Implements IDisposable

  ''' <summary>
  ''' xUnit builds a fresh instance of this class for each test, so every test starts from a newly
  ''' shown form.
  ''' </summary>
  Private ReadOnly form As New Form1()

  Public Sub New()
    form.Show()
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    form.Dispose()
  End Sub

  Private Sub Enter(ByVal box As String, ByVal text As String)
    ' Controls(box) finds the control by its Name among the form's direct children.
    form.Controls(box).Text = text
  End Sub

  Private Sub Click(ByVal button As String)
    CType(form.Controls(button), Button).PerformClick()
  End Sub

  Private Function Read(ByVal box As String) As Double
    ' CDbl throws on empty or non-numeric text, so reading such a box fails the test.
    Return CDbl(form.Controls(box).Text)
  End Function

  Private Function Lethality() As Double()
    ' The order hatcher, hatchers, taylor, pritchett matches every expected array below.
    Return New Double() {Read("hatcherbox"), Read("hatchersbox"), Read("taylorbox"), Read("pritchettbox")}
  End Function

  Private Sub Calculate(ByVal weight As String, ByVal velocity As String, ByVal diameter As String)
    Enter("weightbox", weight)
    Enter("velbox", velocity)
    Enter("diabox", diameter)
    Click("Button1")
  End Sub

  <Fact>
  Public Sub EnergyNeedsNoDiameter()
    Calculate("230", "850", "")
    Assert.Equal(369.08, Read("enbox"), 2)
  End Sub

  <Fact>
  Public Sub LethalityFollowsTheFourFormulas()
    Calculate("230", "850", "45")
    Dim expected = New Double() {58.69979, 26.42899, 26428.99181, 2320.63428}
    Dim actual = Lethality()
    For i = 0 To 3
      Assert.Equal(expected(i), actual(i), 4)
    Next
  End Sub

  <Fact>
  Public Sub NonNumericEntriesAreIgnored()
    Calculate("230", "850", "45")
    ' The results from the earlier valid figures must survive a click with non-numeric ones.
    Calculate("x", "fast", "wide")
    Assert.Equal(369.08, Read("enbox"), 2)
    Assert.Equal(2320.63, Read("pritchettbox"), 2)
  End Sub

  <Theory>
  <InlineData("Button2", "850", 0.9)>
  <InlineData("Button3", "850", 0.7)>
  <InlineData("Button4", "1100", 1.35)>
  <InlineData("Button4", "1088", 1.0)>
  <InlineData("Button5", "1100", 1.25)>
  <InlineData("Button5", "1088", 1.0)>
  Public Sub BulletTypeScalesLethality(ByVal button As String, ByVal velocity As String, ByVal factor As Double)
    ' The data expect Button4 to scale by 1.35 at velocity 1100 but by 1.0 at 1088, so the
    ' velocity decides the factor.
    Calculate("230", velocity, "45")
    Dim before = Lethality()
    Click(button)
    Dim after = Lethality()
    For i = 0 To 3
      ' For example, hatcher 58.69979 after Button2 must read 58.69979 × 0.9 = 52.828811.
      Assert.Equal(before(i) * factor, after(i), 6)
    Next
  End Sub

  <Fact>
  Public Sub BulletTypeNeedsNoNumericFigures()
    Enter("velbox", "1100")
    For Each button In {"Button2", "Button3", "Button4", "Button5"}
      Click(button)
    Next
    ' With no weight or diameter entered, the bullet-type buttons are expected to leave all four
    ' boxes at zero.
    Assert.Equal(New Double() {0, 0, 0, 0}, Lethality())
    Calculate("230", "850", "45")
    ' Emptying hatcherbox shows that Button2 must work from the entered figures, not from the
    ' box's own text.
    Enter("hatcherbox", "")
    Click("Button2")
    Assert.Equal(58.69979 * 0.9, Read("hatcherbox"), 4)
  End Sub
End Class

' A form that computes figures from a weight, a velocity and a diameter, and then lets buttons
' scale those figures. Each input box's TextChanged handler parses its text into a shared field,
' and Button1 combines those fields into five result boxes. Writing to four of the result boxes
' fires their own TextChanged handlers, which copy the displayed values back into fields that the
' scaling buttons multiply. Inputs must hold numbers before Button1 is clicked, and the scaling
' buttons work from whatever the result boxes last showed.
Partial Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

  ''' <summary>
  ''' Fields start at 0 and keep their last numeric value, because non-numeric text is ignored
  ''' rather than clearing them.
  ''' </summary>
  Dim weight, vel, velsquared, diam, cross As Double
  Dim hatcher, hatchers, taylor, pritchett As Double

  Public Shared Sub Main()
    Application.Run(New Form1())
  End Sub

  Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

  End Sub


  Private Sub weightbox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles weightbox.TextChanged
  If IsNumeric(weightbox.Text) Then
    ' Assigning the string to a Double relies on implicit conversion, which the IsNumeric check
    ' guards.
    weight = weightbox.Text
  End If
  End Sub

  Private Sub velbox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles velbox.TextChanged
  If IsNumeric(velbox.Text) Then
    vel = velbox.Text
    ' The square is stored here so Button1 can use it without recomputing it; for example, 1000
    ' gives 1,000,000.
    velsquared = vel * vel
  End If
  End Sub

  Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

  End Sub

  Private Sub diabox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles diabox.TextChanged
  If IsNumeric(diabox.Text) Then
    diam = diabox.Text
    ' The entered diameter is divided by 100 before the circle area is taken: 45 becomes 0.45, so
    ' cross is about 0.159.
    diam = diam / 100
    cross = ((diam * diam) * Math.PI) / 4
  End If


  End Sub


  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
  ' For a weight of 100 and a velocity of 1000, this shows 1e8 / 450240, about 222.1.
  enbox.Text = (velsquared * weight) / 450240
  ' This is cross times the value in enbox, so with the numbers above it is about 0.159 × 222.1 ≈
  ' 35.3.
  hatcherbox.Text = (cross * ((velsquared) * (weight / 450240)))
  hatchersbox.Text = (((weight * velsquared) * cross) / 1000000)
  taylorbox.Text = (((weight * velsquared) * cross) / 1000)
  pritchettbox.Text = ((velsquared * weight) / 450240) / cross
  End Sub


  ''' <summary>
  ''' This is a second, empty handler for velbox.TextChanged.
  ''' </summary>
  Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles velbox.TextChanged

  End Sub


  Private Sub enbox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles enbox.TextChanged

  End Sub


  Private Sub hatcherbox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hatcherbox.TextChanged
  If IsNumeric(hatcherbox.Text) Then
    ' Because Button1 and the scaling buttons write to this box, this handler keeps hatcher equal
    ' to the displayed value.
    hatcher = hatcherbox.Text
  End If
  End Sub

  Private Sub hatchersbox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hatchersbox.TextChanged
  If IsNumeric(hatchersbox.Text) Then
    hatchers = hatchersbox.Text
  End If
  End Sub

  Private Sub taylorbox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles taylorbox.TextChanged
  If IsNumeric(taylorbox.Text) Then
    taylor = taylorbox.Text
  End If
  End Sub

  Private Sub pritchettbox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pritchettbox.TextChanged
  If IsNumeric(pritchettbox.Text) Then
    pritchett = pritchettbox.Text
  End If
  End Sub

  Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
  ' This scales the boxes' latest numeric values, so each click compounds; two clicks give 0.81. Press
  ' Calculate again to reset.
  hatcherbox.Text = hatcher * 0.9
  hatchersbox.Text = hatchers * 0.9
  taylorbox.Text = taylor * 0.9
  pritchettbox.Text = pritchett * 0.9
  End Sub

  Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
  ' This uses the same compounding as Button2, but with a factor of 0.7.
  hatcherbox.Text = hatcher * 0.7
  hatchersbox.Text = hatchers * 0.7
  taylorbox.Text = taylor * 0.7
  pritchettbox.Text = pritchett * 0.7
  End Sub


  Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
  ' The multiplier applies only when the velocity exceeds 1088; with a velocity of 1000, the click
  ' changes nothing.
  If vel > 1088 Then
    hatcherbox.Text = hatcher * 1.25
    hatchersbox.Text = hatchers * 1.25
    taylorbox.Text = taylor * 1.25
    pritchettbox.Text = pritchett * 1.25
  End If
  End Sub

  Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
  If vel > 1088 Then
    hatcherbox.Text = hatcher * 1.35
    hatchersbox.Text = hatchers * 1.35
    taylorbox.Text = taylor * 1.35
    pritchettbox.Text = pritchett * 1.35
  End If

  End Sub
End Class

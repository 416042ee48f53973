''' <summary>
''' Drives the real MainForm through its controls, shown as the program shows it with its Load run.
''' </summary>
Public Class MainFormTests
  Implements IDisposable

  ''' <summary>
  ''' xUnit builds a new instance for each test and disposes it afterwards, so each test starts from
  ''' a freshly loaded form with empty totals and the default system.
  ''' </summary>
  Private ReadOnly Window As New MainForm()
  ''' <summary>
  ''' Captions of the modal boxes the timer closed, in the order it found them.
  ''' </summary>
  Private ReadOnly Dialogs As New List(Of String)
  Private WithEvents DialogCloser As New Timer() With {.Interval = 50}

  ' The timer closes the Hebrew warning and any other modal box while the form waits on it, and
  ' notes its caption.
  Public Sub New()
    ' Starting before Show matters: Load waits on a modal box, and this Windows Forms timer only
    ' ticks through that box's message loop, so Show would not return otherwise.
    DialogCloser.Start()
    Window.Show()
  End Sub

  Private Sub DialogCloser_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles DialogCloser.Tick
    ' ToList takes a snapshot because Close removes forms from Application.OpenForms during the
    ' loop.
    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
      Dialogs.Add(box.Text)
      box.Close()
    Next
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    DialogCloser.Dispose()
    Window.Dispose()
  End Sub

  Private Shared Sub PressEnter(ByVal box As TextBox)
    ' OnKeyDown is protected, so reflection calls it to raise the box's KeyDown event as a real
    ' Enter press would.
    GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {New KeyEventArgs(Keys.Enter)})
  End Sub

  ''' <summary>
  ''' Both calculate buttons are clicked so both displays reflect the current system.
  ''' </summary>
  Private Function Totals(ByVal text1 As String, ByVal text2 As String) As String
    Window.uText1.Text = text1
    Window.uText2.Text = text2
    Window.Btn_Calc1.PerformClick()
    Window.Btn_Calc2.PerformClick()
    Return Window.GemDisp1.Text & " " & Window.GemDisp2.Text
  End Function

  <Fact>
  Public Sub StartShowsTheFormAfterTheHebrewWarningWithSimpleGematria()
    Assert.Equal({"Error!"}, Dialogs)
    Assert.True(Window.Visible)
    Assert.True(Window.MENU_SYS_GEMAT.Checked)
    Assert.Equal("Simple Gematria", Window.GemSysStat.Text)
  End Sub

  ' Calculate, then Enter in the box, each give its total and leave the other box's total alone.
  Private Shared Sub CalculateAndEnterGiveTheTotal(ByVal box As TextBox, ByVal calculate As Button, ByVal total As TextBox, ByVal otherTotal As TextBox)
    ' With ש 300, ל 30, ו 6 and ם 40 this sums to 376; אמת gives 1 + 40 + 400 = 441.
    box.Text = "שלום"
    calculate.PerformClick()
    Assert.Equal("376", total.Text)
    box.Text = "אמת"
    PressEnter(box)
    Assert.Equal("441", total.Text)
    Assert.Equal("", otherTotal.Text)
  End Sub

  <Fact>
  Public Sub Box1CalculateAndEnterGiveItsTotal()
    CalculateAndEnterGiveTheTotal(Window.uText1, Window.Btn_Calc1, Window.GemDisp1, Window.GemDisp2)
  End Sub

  <Fact>
  Public Sub Box2CalculateAndEnterGiveItsTotal()
    CalculateAndEnterGiveTheTotal(Window.uText2, Window.Btn_Calc2, Window.GemDisp2, Window.GemDisp1)
  End Sub

  <Fact>
  Public Sub EachSystemChecksAndNamesItselfAndTheTotalsFollowIt()
    Dim items = {Window.MENU_SYS_GEMAT, Window.MENU_SYS_ATBASH, Window.MENU_SYS_MENATZ, Window.MENU_SYS_MISPAR_K}
    Dim expected = {"41 420", "410 31", "501 1300", "5 6"}
    ' Index 0, checked at start, is clicked last, so every click moves the check away from another
    ' item; the Range check requires exactly one.
    For Each i In {1, 2, 3, 0}
      items(i).PerformClick()
      Assert.Equal({i}, Enumerable.Range(0, 4).Where(Function(j) items(j).Checked))
      Assert.Equal(items(i).Text.Replace("&", ""), Window.GemSysStat.Text)
      ' Atbash swaps א with ת and ם with י, so אם gives 400 + 10 = 410.
      Assert.Equal(expected(i), Totals("אם", "ךת"))
    Next
  End Sub

  <Fact>
  Public Sub OperatorsRecomputeBothBoxesAndCombineThem()
    Window.uText1.Text = "ז"
    Window.uText2.Text = "ב"
    Window.Btn_Equals.PerformClick()
    Assert.Equal("7 2 9", Window.GemDisp1.Text & " " & Window.GemDisp2.Text & " " & Window.dispTotal.Text)
    Dim results As New List(Of String)
    For Each op In {Window.Btn_Subtract, Window.Btn_Multiply, Window.Btn_Divide, Window.Btn_Add}
      op.PerformClick()
      Window.Btn_Equals.PerformClick()
      results.Add(Window.dispTotal.Text)
    Next
    ' 7 ÷ 2 shows 4 and, below, 5 ÷ 2 shows 2, so halves round to the even whole number.
    Assert.Equal({"5", "14", "4", "9"}, results)
    Window.Btn_Divide.PerformClick()
    Window.uText1.Text = "ה"
    Window.Btn_Equals.PerformClick()
    Assert.Equal("2", Window.dispTotal.Text)
    ' An empty box gives an empty combined total, though its own display would show 0.
    Window.uText2.Text = ""
    Window.Btn_Equals.PerformClick()
    Assert.Equal("", Window.dispTotal.Text)
  End Sub

  <Fact>
  Public Sub HelpAboutOpensTheAboutBoxAgainAfterOK()
    For Each time In {1, 2}
      Window.AboutToolStripMenuItem.PerformClick()
      ' Single fails if the first round's box is still open, so each round needs a fresh modeless
      ' box.
      Dim about = Application.OpenForms.OfType(Of AboutBox1)().Single()
      Assert.True(about.Visible)
      Assert.Equal("About Gematrion", about.Text)
      about.OKButton.PerformClick()
      Assert.True(about.IsDisposed)
    Next
  End Sub

  <Fact>
  Public Sub StatusLinkIsMarkedVisitedAndShowsItsMessageWhenNoBrowserOpens()
    ' Drops the warning caught during Load so only the link's box is counted.
    Dialogs.Clear()
    Window.bravilinStatusLink.PerformClick()
    Assert.True(Window.bravilinStatusLink.LinkVisited)
    Assert.Single(Dialogs)
  End Sub

  <Fact>
  Public Sub EmptyBoxesAndCharactersOutsideTheTableAddNothing()
    Assert.Equal("0 0", Totals("", ""))
    ' Latin letters, spaces and punctuation add zero, so both texts still give 376.
    Assert.Equal("376 376", Totals("ש ל abc ום", "שלום, shalom"))
    Window.MENU_SYS_ATBASH.PerformClick()
    Assert.Equal("400 400", Totals("a א.", "א b"))
  End Sub

  <Fact>
  Public Sub FinalLettersCountAsTheOrdinaryLetterOutsideMenatzpach()
    For Each item In {Window.MENU_SYS_GEMAT, Window.MENU_SYS_ATBASH, Window.MENU_SYS_MISPAR_K}
      item.PerformClick()
      Dim both = Totals("ךםןףץ", "כמנפצ").Split(" "c)
      Assert.Equal(both(1), both(0))
    Next
  End Sub

End Class

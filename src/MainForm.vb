' Computes Hebrew letter-value totals for two text boxes and combines them with a chosen
' arithmetic operator. Each calculate handler maps every character to a letter index from 1 to 27
' and turns that index into a numeric value through GemCalc, adjusted by the system chosen in the
' menu. The totals go into GemDisp1 and GemDisp2, and the equals handler recomputes both before
' reading them back. The form-level fields Gem_Sys and Oprtr carry the chosen system and operator
' between the menu or operator buttons and the calculations.
Imports System.Globalization

Public Class MainForm
  ''' <summary>
  ''' Letter-value system read by both calculate handlers on every run; changing it does not refresh
  ''' totals already shown.
  ''' </summary>
  Dim Gem_Sys As Integer
  ''' <summary>
  ''' System codes are only assigned in MainForm_Load, so until then all four are 0 and compare
  ''' equal.
  ''' </summary>
  Dim SYS_GEMAT As Integer, SYS_ATBASH As Integer, SYS_MENATZ As Integer, SYS_MISPAR_K As Integer
  Dim Oprtr As Integer
  ''' <summary>
  ''' Operator codes are likewise set in MainForm_Load; Btn_Equals_Click matches Oprtr against them.
  ''' </summary>
  Dim OP_ADD As Integer, OP_SUBTRACT As Integer, OP_MULTIPLY As Integer, OP_DIVIDE As Integer

  Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    SYS_GEMAT = 0
    SYS_ATBASH = 1
    SYS_MENATZ = 2
    SYS_MISPAR_K = 3

    OP_ADD = 0
    OP_SUBTRACT = 1
    OP_MULTIPLY = 2
    OP_DIVIDE = 3

    ' "=" adds until another operator button is pressed.
    Oprtr = OP_ADD

    Gem_Sys = SYS_GEMAT

    Dim foundHebrew As Boolean
    Dim x As InputLanguage
    Dim langName As String

    foundHebrew = False

    ' Scans the installed input languages for a Hebrew culture, either the neutral "he" or
    ' "he-IL"; finding none only warns and does not stop the form from loading.
    For Each x In InputLanguage.InstalledInputLanguages()
      langName = x.Culture.Name
      If langName = "he-IL" Or langName = "he" Then
        foundHebrew = True
      End If
    Next

    If Not foundHebrew Then
      MsgBox("Error: Hebrew language not installed! Gematrion will probably not function." & _
             " To install Hebrew, open up the Control Panel and click 'Regional and Language Options'." & _
             " Under 'Supplemental Language Support make sure the checkbox for complex script and right-to-left languages is checked." & _
             " Then click on the 'Details' button. Click 'Add' and select Hebrew. Then click 'OK'.", MsgBoxStyle.Critical, "Error!")
    End If

    ' Switches the keyboard to Hebrew so typed keys produce the letters matched in the calculate
    ' handlers; this runs even when the check above found no Hebrew.
    InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(New CultureInfo("he-IL"))

  End Sub

  Private Sub uText1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uText1.TextChanged


  End Sub

  Private Sub uText1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles uText1.KeyDown
    ' Enter in either box recalculates that box alone, as if its calculate button were pressed.
    If e.KeyCode = Keys.Enter Then
      Btn_Calc1_Click(sender, e)
    End If
  End Sub

  Private Sub uText2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles uText2.KeyDown
    If e.KeyCode = Keys.Enter Then
      Btn_Calc2_Click(sender, e)
    End If
  End Sub


  Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

  End Sub

  ''' <summary>
  ''' Untyped, so lVal and the result are Object. Indexes 1 to 10 pass through unchanged. Indexes 11
  ''' to 18 become tens: 11 gives (11+1-10)*10 = 20 and 18 gives 90. Indexes 19 and above become
  ''' hundreds: 19 gives (19+2-20)*100 = 100, 22 gives 400, and the final-letter index 27 gives 900.
  ''' An index of 0 stays 0.
  ''' </summary>
  Function GemCalc(ByVal lVal)
    'if final letter, adjust value
    If lVal > 10 Then
      If lVal > 18 Then
        lVal = lVal + 2
        lVal = lVal - 20
        lVal = lVal * 100
      Else
        lVal = lVal + 1
        lVal = lVal - 10
        lVal = lVal * 10
      End If
    End If
    GemCalc = lVal
  End Function

  Private Sub Btn_Calc1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Calc1.Click
    Dim aleph As Integer, bet As Integer, gimel As Integer, daled As Integer, hey As Integer, vav As Integer
    Dim zayin As Integer, chet As Integer, tet As Integer, yud As Integer, caf As Integer, lamed As Integer
    Dim mem As Integer, nun As Integer, samech As Integer, ayin As Integer, pey As Integer, tzadik As Integer
    Dim kuf As Integer, reish As Integer, shin As Integer, tav As Integer, finCaf As Integer, finMem As Integer, finNun As Integer
    Dim finPey As Integer, finTzadik As Integer, Value As Integer, gTot As Integer, i As Integer, t As String

    ' Letter indexes, not values: GemCalc turns each index into its value, and Atbash reflects
    ' indexes 1 to 22 around 23.
    aleph = 1
    bet = 2
    gimel = 3
    daled = 4
    hey = 5
    vav = 6
    zayin = 7
    chet = 8
    tet = 9
    yud = 10
    caf = 11
    lamed = 12
    mem = 13
    nun = 14
    samech = 15
    ayin = 16
    pey = 17
    tzadik = 18
    kuf = 19
    reish = 20
    shin = 21
    tav = 22
    'final letters
    finMem = 23
    finNun = 24
    finTzadik = 25
    finPey = 26
    finCaf = 27

    ' The loop walks the text one character at a time with the 1-based Mid, so empty text leaves
    ' the total at 0.
    gTot = 0

    For i = 1 To Len(uText1.Text)

      Value = 0

      ' Any character not listed here, such as a space, Latin letter or digit, keeps Value 0 and
      ' adds nothing.
      Select Case Mid(uText1.Text, i, 1)
        'default for each system
        Case "א"
          Value = aleph
        Case "ב"
          Value = bet
        Case "ג"
          Value = gimel
        Case "ד"
          Value = daled
        Case "ה"
          Value = hey
        Case "ו"
          Value = vav
        Case "ז"
          Value = zayin
        Case "ח"
          Value = chet
        Case "ט"
          Value = tet
        Case "י"
          Value = yud
        Case "כ"
          Value = caf
        Case "ל"
          Value = lamed
        Case "מ"
          Value = mem
        Case "נ"
          Value = nun
        Case "ס"
          Value = samech
        Case "ע"
          Value = ayin
        Case "פ"
          Value = pey
        Case "צ"
          Value = tzadik
        Case "ק"
          Value = kuf
        Case "ר"
          Value = reish
        Case "ש"
          Value = shin
        Case "ת"
          Value = tav

          'special cases:
        Case "ם" 'final mem
          ' Example: final mem under Menatzpach is index 23, which GemCalc turns into 500; under
          ' any other system it is index 13, which gives 40.
          If Gem_Sys = SYS_MENATZ Then
            Value = finMem
          Else
            Value = mem
          End If

        Case "ן" 'final nun
          If Gem_Sys = SYS_MENATZ Then
            Value = finNun
          Else
            Value = nun
          End If

        Case "ץ" 'final tzadik
          If Gem_Sys = SYS_MENATZ Then
            Value = finTzadik
          Else
            Value = tzadik
          End If

        Case "ף" 'final pey
          If Gem_Sys = SYS_MENATZ Then
            Value = finPey
          Else
            Value = pey
          End If

        Case "ך" 'final caf
          If Gem_Sys = SYS_MENATZ Then
            Value = finCaf
          Else
            Value = caf
          End If

      End Select

      Select Case Gem_Sys
        Case SYS_GEMAT, SYS_MENATZ 'if simple gematria or menatzpach gematria, calculate
          Value = GemCalc(Value)
        Case SYS_ATBASH
          ' The zero check keeps unknown characters at 0, because 23 - 0 would be index 23 and so
          ' 500. Example: aleph, index 1, becomes 22 and so 400, while tav becomes 1.
          If Value <> 0 Then Value = 23 - Value
          Value = GemCalc(Value)
        Case SYS_MISPAR_K
          Value = GemCalc(Value)
          ' Keeps only the first digit of the letter value: 400 gives "4" and so 4, 20 gives 2,
          ' and 0 stays 0.
          t = Format(Value, "")
          Value = Val(t.Remove(1, t.Length - 1))
      End Select

      gTot = gTot + Value
    Next

    ' The Integer total is stored as text through implicit conversion; Btn_Equals_Click parses it
    ' back with Val.
    GemDisp1.Text = gTot

    GemDisp1.Refresh()
  End Sub

  ''' <summary>
  ''' Same per-character calculation as Btn_Calc1_Click, applied to uText2 and shown in GemDisp2;
  ''' any change to the letter table or system rules has to be made in both handlers.
  ''' </summary>
  Private Sub Btn_Calc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Calc2.Click
    Dim aleph As Integer, bet As Integer, gimel As Integer, daled As Integer, hey As Integer, vav As Integer
    Dim zayin As Integer, chet As Integer, tet As Integer, yud As Integer, caf As Integer, lamed As Integer
    Dim mem As Integer, nun As Integer, samech As Integer, ayin As Integer, pey As Integer, tzadik As Integer
    Dim kuf As Integer, reish As Integer, shin As Integer, tav As Integer, finCaf As Integer, finMem As Integer, finNun As Integer
    Dim finPey As Integer, finTzadik As Integer, Value As Integer, gTot As Integer, i As Integer, t As String

    aleph = 1
    bet = 2
    gimel = 3
    daled = 4
    hey = 5
    vav = 6
    zayin = 7
    chet = 8
    tet = 9
    yud = 10
    caf = 11
    lamed = 12
    mem = 13
    nun = 14
    samech = 15
    ayin = 16
    pey = 17
    tzadik = 18
    kuf = 19
    reish = 20
    shin = 21
    tav = 22
    'final letters
    finMem = 23
    finNun = 24
    finTzadik = 25
    finPey = 26
    finCaf = 27

    gTot = 0

    For i = 1 To Len(uText2.Text)

      Value = 0

      Select Case Mid(uText2.Text, i, 1)
        'default for each system
        Case "א"
          Value = aleph
        Case "ב"
          Value = bet
        Case "ג"
          Value = gimel
        Case "ד"
          Value = daled
        Case "ה"
          Value = hey
        Case "ו"
          Value = vav
        Case "ז"
          Value = zayin
        Case "ח"
          Value = chet
        Case "ט"
          Value = tet
        Case "י"
          Value = yud
        Case "כ"
          Value = caf
        Case "ל"
          Value = lamed
        Case "מ"
          Value = mem
        Case "נ"
          Value = nun
        Case "ס"
          Value = samech
        Case "ע"
          Value = ayin
        Case "פ"
          Value = pey
        Case "צ"
          Value = tzadik
        Case "ק"
          Value = kuf
        Case "ר"
          Value = reish
        Case "ש"
          Value = shin
        Case "ת"
          Value = tav

          'special cases:
        Case "ם" 'final mem
          If Gem_Sys = SYS_MENATZ Then
            Value = finMem
          Else
            Value = mem
          End If

        Case "ן" 'final nun
          If Gem_Sys = SYS_MENATZ Then
            Value = finNun
          Else
            Value = nun
          End If

        Case "ץ" 'final tzadik
          If Gem_Sys = SYS_MENATZ Then
            Value = finTzadik
          Else
            Value = tzadik
          End If

        Case "ף" 'final pey
          If Gem_Sys = SYS_MENATZ Then
            Value = finPey
          Else
            Value = pey
          End If

        Case "ך" 'final caf
          If Gem_Sys = SYS_MENATZ Then
            Value = finCaf
          Else
            Value = caf
          End If

      End Select

      Select Case Gem_Sys
        Case SYS_GEMAT, SYS_MENATZ 'if simple gematria or menatzpach gematria, calculate
          Value = GemCalc(Value)
        Case SYS_ATBASH
          If Value <> 0 Then Value = 23 - Value
          Value = GemCalc(Value)
        Case SYS_MISPAR_K
          Value = GemCalc(Value)
          t = Format(Value, "")
          Value = Val(t.Remove(1, t.Length - 1))
      End Select


      gTot = gTot + Value
    Next

    GemDisp2.Text = gTot

    GemDisp2.Refresh()
  End Sub


  Private Sub Btn_Subtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Subtract.Click
    ' Sets the operator only; nothing is computed until Btn_Equals_Click runs.
    Oprtr = OP_SUBTRACT
  End Sub

  Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
    End
  End Sub

  Private Sub MENU_SYS_GEMAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU_SYS_GEMAT.Click
    ' Reselecting the current system does nothing here, while the other three system handlers
    ' always redo the checkmarks and status text.
    If Not Gem_Sys = SYS_GEMAT Then
      MENU_SYS_ATBASH.Checked = False
      MENU_SYS_MENATZ.Checked = False
      MENU_SYS_MISPAR_K.Checked = False

      Gem_Sys = SYS_GEMAT
      MENU_SYS_GEMAT.Checked = True
      GemSysStat.Text = "Simple Gematria"
    End If


  End Sub

  ''' <summary>
  ''' Clears the other three checkmarks so that only the active system stays checked, matching
  ''' Gem_Sys.
  ''' </summary>
  Private Sub MENU_SYS_ATBASH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU_SYS_ATBASH.Click

    MENU_SYS_GEMAT.Checked = False
    MENU_SYS_MENATZ.Checked = False
    MENU_SYS_MISPAR_K.Checked = False

    Gem_Sys = SYS_ATBASH
    MENU_SYS_ATBASH.Checked = True
    GemSysStat.Text = "Atbash Gematria"
  End Sub

  Private Sub MENU_SYS_MENATZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU_SYS_MENATZ.Click
    MENU_SYS_ATBASH.Checked = False
    MENU_SYS_GEMAT.Checked = False
    MENU_SYS_MISPAR_K.Checked = False

    Gem_Sys = SYS_MENATZ
    MENU_SYS_MENATZ.Checked = True
    GemSysStat.Text = "Menatzpach Gematria"
  End Sub

  Private Sub MENU_SYS_MISPAR_K_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MENU_SYS_MISPAR_K.Click
    MENU_SYS_GEMAT.Checked = False
    MENU_SYS_MENATZ.Checked = False
    MENU_SYS_ATBASH.Checked = False

    Gem_Sys = SYS_MISPAR_K
    MENU_SYS_MISPAR_K.Checked = True
    GemSysStat.Text = "Mispar Koton"
  End Sub

  Private Sub Btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Add.Click
    Oprtr = OP_ADD
  End Sub

  Private Sub Btn_Multiply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Multiply.Click
    Oprtr = OP_MULTIPLY
  End Sub

  Private Sub Btn_Divide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Divide.Click
    Oprtr = OP_DIVIDE
  End Sub

  Private Sub Btn_Equals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Equals.Click
    Dim G1 As Integer, G2 As Integer, Total As Integer

    ' Both totals are recomputed from the current text and system first, so the result never uses
    ' stale displays.
    Btn_Calc1_Click(sender, e)
    Btn_Calc2_Click(sender, e)


    ' Val reads the integer strings written by the calculate handlers back into numbers.
    G1 = Val(GemDisp1.Text)
    G2 = Val(GemDisp2.Text)

    ' Oprtr starts at add and keeps its last value between presses; an operator code not listed
    ' here would leave Total at 0.
    Select Case Oprtr
      Case OP_ADD
        Total = G1 + G2
      Case OP_SUBTRACT
        Total = G1 - G2
      Case OP_MULTIPLY
        Total = G1 * G2
      Case OP_DIVIDE
        ' / gives a Double, and storing it in the Integer total rounds to the nearest whole
        ' number, with halves going to the even one: 7 / 2 gives 4, and 5 / 2 gives 2. A second
        ' total of 0 gives no quotient, so the total is left blank.
        If G2 = 0 Then
          dispTotal.Text = ""
          Exit Sub
        End If
        Total = G1 / G2
    End Select


    dispTotal.Text = Total

    dispTotal.Refresh()
  End Sub

  Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
    AboutBox1.Show()
  End Sub

  Private Sub StatusStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles StatusStrip1.ItemClicked

  End Sub

  Private Sub bravilinStatusLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bravilinStatusLink.Click
    Try
      VisitLink()
    Catch ex As Exception
      MessageBox.Show("Unable to open link that was clicked.")
    End Try
  End Sub

  ''' <summary>
  ''' Any failure here propagates to bravilinStatusLink_Click, which shows a message instead.
  ''' </summary>
  Public Sub VisitLink()
    ' Change the color of the link text by setting LinkVisited
    ' to true.
    bravilinStatusLink.LinkVisited = True
    '  Call the Process.Start method to open the default browser
    '  with a URL:
    System.Diagnostics.Process.Start("http://melladex.example")

  End Sub

End Class

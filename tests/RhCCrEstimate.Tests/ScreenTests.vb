' Drives the program's forms the way a user would and checks what each control then shows, test by
' test, through the helpers in Program. Every test after the first shares the MainForm opened by
' clicking 始める. Later tests start from the values that earlier ones typed, cleared or toggled, so
' the order of the Test calls matters. The whole run executes on the UI thread from the start
' timer. It ends by closing the remaining forms so that Main can print the counts.
Namespace Tests
    ''' <summary>
    ''' One test per task of the program through its own forms, then the rules those tasks rest on.
    ''' Expected values are worked out by hand from the formulas in MainForm.Calculation.vb and MainForm.BsaAndLinks.vb
    ''' for a 60-year-old, 170 cm, 60 kg, serum creatinine 1.00, serum cystatin C 1.00.
    ''' </summary>
    Module ScreenTests
        ''' <summary>
        ''' Set only by the first test. Every later test reads and writes this same MainForm
        ''' instance.
        ''' </summary>
        Private MainWin As Form

        ''' <summary>
        ''' Compares the Text of any control found by name anywhere in MainForm. A mismatch throws
        ''' through Expect, failing the current test.
        ''' </summary>
        Private Sub Shows(name As String, expected As String)
            Expect(Find(Of Control)(MainWin, name).Text, expected, name)
        End Sub

        ''' <summary>
        ''' Setting SelectedTab changes the tab as a click would. The BSA test depends on the form
        ''' reacting to that change.
        ''' </summary>
        Private Sub SelectTab(name As String)
            Dim tabs = Find(Of TabControl)(MainWin, "TabControl_MainForm")
            tabs.SelectedTab = Find(Of TabPage)(MainWin, name)
        End Sub

        ''' <summary>
        ''' Runs once from the start timer inside the message loop. Test catches each failure and
        ''' moves on, so one failure does not stop the rest.
        ''' </summary>
        Sub RunAll()
            Test("Form1 shows its notice and picture; 始める opens MainForm and closes Form1", Sub()
                Dim start = Application.OpenForms("Form1")
                Expect(start.Visible AndAlso Find(Of Label)(start, "Label1").Text <> "", True, "notice shown")
                Expect(Find(Of PictureBox)(start, "PictureBox01").Image IsNot Nothing, True, "start picture")
                Find(Of Button)(start, "Button_Next").PerformClick()
                MainWin = Application.OpenForms("MainForm")
                Expect(MainWin IsNot Nothing AndAlso MainWin.Visible, True, "MainForm shown")
                Expect(start.IsDisposed, True, "Form1 closed")
            End Sub)
            ' Every later test needs MainForm. Without it, ending the message loop lets Main
            ' return and print the counts.
            If MainWin Is Nothing Then Application.Exit() : Return

            Test("Form1 終了 ends the program", Sub()
                ' Starts a second copy of this test program with "quit", which only clicks 終了 in
                ' its own Form1. An exit code of 0 means its message loop ended and Main returned.
                ' A copy still running after 60 seconds is killed and counts as a failure.
                Dim p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("mono", """" & Reflection.Assembly.GetEntryAssembly().Location & """ quit") With {.UseShellExecute = False})
                Dim ended = p.WaitForExit(60000)
                If Not ended Then p.Kill()
                Expect(ended AndAlso p.ExitCode = 0, True, "program ended")
            End Sub)

            Test("calculation tab fills eCCr, Yasuda, eGFRcreat, eGFRcys and DuBois BSA", Sub()
                TypeIn(MainWin, "TextBox_Age_Calc", "60")
                TypeIn(MainWin, "TextBox_Setake_Calc", "170")
                TypeIn(MainWin, "TextBox_Mekata_Calc", "60")
                TypeIn(MainWin, "TextBox_sCCr2_Calc", "1")
                TypeIn(MainWin, "TextBox_sCys2_Calc", "1")
                ' The entry "1" comes back formatted with two decimals.
                Shows("TextBox_sCCr2_Calc", "1.00")
                Shows("Label_DuBios2", "1.695")           ' 60^0.425 × 170^0.725 × 0.007184
                Shows("Label_eCCr_K2", "66.67")           ' (140−60)×60/72
                Shows("Label_eCCr_H2", "68.05")           ' 66.67×1.73/1.695
                Shows("Label_Yasuda2", "69.60")           ' (176−60)×60/100
                Shows("Label_eGFR_H2", "59.91")           ' 194×60^−0.287
                Shows("Label_eGFR_K2", "58.69")           ' 59.91×1.695/1.73
                Shows("Label_eGFRcys_H2", "73.77")        ' 104×0.996^60−8
                ' 72.28 is 73.77×1.695/1.73, the same body-surface scaling as eGFR_K2.
                Shows("Label_eGFRcys_K2", "72.28")
            End Sub)

            ' Clicking twice must restore the male result, so later tests again use the male
            ' formulas.
            Test("sex toggle switches to the female formulas and back", Sub()
                Dim sex = Find(Of Button)(MainWin, "Button_Sex_Calc")
                sex.PerformClick()
                Expect(sex.Text, "女性", "button")
                ' 56.67 is 0.85×66.67, rounded to two decimals.
                Shows("Label_eCCr_K2", "56.67")           ' 0.85×66.67
                Shows("Label_Yasuda2", "58.80")           ' (158−60)×60/100
                Shows("Label_eGFR_H2", "44.27")           ' ×0.739
                Shows("Label_eGFRcys_H2", "67.96")        ' 104×0.996^60×0.929−8
                sex.PerformClick()
                Expect(sex.Text, "男性", "button")
                Shows("Label_eCCr_K2", "66.67")
            End Sub)

            ' Height and weight are never typed here. They reach this tab only because selecting
            ' it takes them from the calculation tab. Weight is shown with one decimal and height
            ' with none.
            Test("BSA tab takes height and weight from the calculation tab and fills the table; its clear empties it", Sub()
                SelectTab("TabPage_BSA")
                Shows("TextBox_Setake_BSA", "170")
                Shows("TextBox_Mekata_BSA", "60.0")
                Shows("Label_DuBios2_BSA", "1.695")
                Shows("Label_Takahira12_BSA", "1.710")    ' ×72.46/10000
                Shows("Label_Mosteller2_BSA", "1.683")    ' √(60×170/3600)
                Shows("Label_Schlich22_BSA", "1.601")     ' 170^1.24×60^0.38×5.79479/10000
                ' The BSA tab's clear uses its own placeholders, different from those on the
                ' calculation tab.
                Find(Of Button)(MainWin, "Button_clear_BSA").PerformClick()
                Shows("TextBox_Setake_BSA", "＊＊＊")
                Shows("Label_DuBios2_BSA", "*..**")
            End Sub)

            ' 1.701 follows from the DuBois weight term: (60.5/60)^0.425 ≈ 1.0035, and
            ' 1.695×1.0035 ≈ 1.701.
            Test("a weight with a decimal keeps it in both body surface areas", Sub()
                TypeIn(MainWin, "TextBox_Setake_BSA", "170")
                TypeIn(MainWin, "TextBox_Mekata_BSA", "60.5")
                Shows("Label_DuBios2_BSA", "1.701")
                SelectTab("TabPage_Main")
                TypeIn(MainWin, "TextBox_Mekata_Calc", "60.5")
                Shows("Label_DuBios2", "1.701")
                ' Puts back the hand-worked weight of 60.
                TypeIn(MainWin, "TextBox_Mekata_Calc", "60")
            End Sub)

            ' After clear, only eGFR_H2 can be worked out from age and creatinine. Results that
            ' also need height or weight keep their placeholder.
            Test("clear empties the calculation tab; a result needing a missing value stays empty", Sub()
                SelectTab("TabPage_Main")
                Find(Of Button)(MainWin, "Button_Clear").PerformClick()
                Shows("TextBox_Age_Calc", "**")
                Shows("TextBox_sCys2_Calc", "*.**")
                Shows("Label_eCCr_K2", "**.**")
                Shows("Label_DuBios2", "*.**")
                TypeIn(MainWin, "TextBox_Age_Calc", "60")
                TypeIn(MainWin, "TextBox_sCCr2_Calc", "1")
                Shows("Label_eGFR_H2", "59.91")
                Shows("Label_eGFR_K2", "**.**")           ' no height or weight: no BSA
                Shows("Label_eCCr_K2", "**.**")
            End Sub)

            ' An empty age must not count as 0 in (140−age)×weight/72.
            Test("clearance waits for the age, and follows a later age or weight", Sub()
                Find(Of Button)(MainWin, "Button_Clear").PerformClick()
                TypeIn(MainWin, "TextBox_Setake_Calc", "170")
                TypeIn(MainWin, "TextBox_Mekata_Calc", "60")
                TypeIn(MainWin, "TextBox_sCCr2_Calc", "1")
                Shows("Label_eCCr_K2", "**.**")           ' not (140−0)×60/72
                TypeIn(MainWin, "TextBox_Age_Calc", "60")
                Shows("Label_eCCr_K2", "66.67")
                Shows("Label_eGFR_H2", "59.91")
                TypeIn(MainWin, "TextBox_Mekata_Calc", "72")
                Shows("Label_eCCr_K2", "80.00")           ' (140−60)×72/72
            End Sub)

            ' "6a0.4" keeps "60.4", which the age box rounds to a whole "60". "6x0.25" keeps
            ' "60.25", which becomes "60.3" at one decimal. Rounding half to even would give
            ' "60.2".
            Test("Kazu_Dake keeps digits and dots of a mixed entry; Keta_Moji rounds half away from zero", Sub()
                TypeIn(MainWin, "TextBox_Age_Calc", "6a0.4")
                Shows("TextBox_Age_Calc", "60")
                TypeIn(MainWin, "TextBox_Mekata_Calc", "6x0.25")
                Shows("TextBox_Mekata_Calc", "60.3")
            End Sub)

            Test("an age under 18 is clamped to 18 after the MsgBox1B notice", Sub()
                ' The notice is modal, so TypeIn does not return until it closes. The answering
                ' timer must therefore be armed before the entry that opens it.
                AnswerDialog("Button_Close_MsgBox1B")
                TypeIn(MainWin, "TextBox_Age_Calc", "12")
                Shows("TextBox_Age_Calc", "18")
                Expect(LastDialog.Contains("入力 ： 12　　→　18 歳　で　計算します"), True, "notice: " & LastDialog)
            End Sub)

            Test("an empty or non-numeric lab value shows the placeholder in the check colour", Sub()
                TypeIn(MainWin, "TextBox_sCCr2_Calc", "")
                Shows("TextBox_sCCr2_Calc", "*.**")
                ' 255,255,224 is the check colour the box must take on.
                Expect(Find(Of TextBox)(MainWin, "TextBox_sCCr2_Calc").BackColor.ToArgb(), Color.FromArgb(255, 255, 224).ToArgb(), "colour")
                TypeIn(MainWin, "TextBox_sCys2_Calc", "1.2.3")
                Shows("TextBox_sCys2_Calc", "*.**")
            End Sub)

            Test("age keys take digits only; weight keys also take a dot", Sub()
                ' Each tuple gives the box, the key and whether Handled should be True, that is,
                ' whether the key is refused.
                For Each c In {("TextBox_Age_Calc", "5"c, False), ("TextBox_Age_Calc", "."c, True), ("TextBox_Mekata_Calc", "."c, False), ("TextBox_Mekata_Calc", "a"c, True)}
                    Dim e As New KeyPressEventArgs(c.Item2)
                    Raise(Find(Of TextBox)(MainWin, c.Item1), "OnKeyPress", e)
                    Expect(e.Handled, c.Item3, c.Item1 & " '" & c.Item2 & "' refused")
                Next
            End Sub)

            ' Raise calls the handler through reflection, so a failure to open the link arrives
            ' wrapped in TargetInvocationException. Only that case is ignored, and only when no
            ' browser exists. The clipboard text is still checked afterwards.
            Test("reference link copies the address and tells so in MsgBox1B before opening it", Sub()
                SelectTab("TabPage_Sansyou")
                AnswerDialog("Button_Close_MsgBox1B")
                Try
                    Raise(Find(Of Label)(MainWin, "Label_01_Sansyou"), "OnClick", EventArgs.Empty)
                Catch ex As Reflection.TargetInvocationException When TypeOf ex.InnerException Is ComponentModel.Win32Exception
                    ' Opening the address needs a browser, which this machine lacks.
                End Try
                Expect(LastDialog.Contains("リンク先：クリップボードに コピーしました"), True, "notice: " & LastDialog)
                Expect(Clipboard.GetText(), "https://jsnp.org/egfr/", "clipboard")
            End Sub)

            Test("MsgBox2B shows its message and hands the answer to MainForm", Sub()
                ' Each answer uses a new MsgBox2B. ShowDialog blocks until the armed timer clicks
                ' the answer button.
                For Each answer In {("Button_Yes_MsgBox2B", "Yes"), ("Button_No_MsgBox2B", "No")}
                    Dim box As New MsgBox2B()
                    Find(Of Label)(box, "Label_1_MsgBox2B").Text = "開きますか"
                    AnswerDialog(answer.Item1)
                    box.ShowDialog()
                    Expect(LastDialog.Contains("開きますか"), True, "message")
                    ' The answer is read late-bound from MainForm's Msg_YesNo.
                    Expect(CObj(MainWin).Msg_YesNo, answer.Item2, "answer")
                Next
            End Sub)

            Test("old-version screens Form1_Old and MainOld open; Form1_Old's clearance waits for the age and follows the weight", Sub()
                ' The answering timer is armed before each Show.
                For Each old As Form In {New Form1_Old(), New MainOld()}
                    AnswerDialog("Button_Close_MsgBox1B")      ' Form1_Old greets with MsgBox1B when shown
                    old.Show()
                    Expect(old.Visible, True, old.Name)
                    old.Close()
                Next
                ' This Form1_Old is never shown. TypeIn raises OnLeave directly, so its
                ' calculation runs anyway.
                Dim calc As New Form1_Old()
                TypeIn(calc, "TextBox_Setake_Calc", "170")
                TypeIn(calc, "TextBox_Mekata_Calc", "60")
                TypeIn(calc, "TextBox_sCCr2_Calc", "1")
                Expect(Find(Of Label)(calc, "Label_eCCr_K2").Text, "**.**", "Form1_Old eCCr without age")
                TypeIn(calc, "TextBox_Age_Calc", "60")
                Expect(Find(Of Label)(calc, "Label_eCCr_K2").Text, "66.67", "Form1_Old eCCr after age")
                TypeIn(calc, "TextBox_Mekata_Calc", "72")
                Expect(Find(Of Label)(calc, "Label_eCCr_K2").Text, "80.00", "Form1_Old eCCr after weight")
            End Sub)

            Test("choosing the close tab ends the program", Sub()
                ' Only selecting the tab is needed: MainForm must then no longer be visible.
                SelectTab("TabPage_Tojiru")
                Expect(MainWin.Visible, False, "MainForm open")
            End Sub)
            ' Closes whatever forms are still open so the message loop ends and Main can report.
            If Application.OpenForms.Count > 0 Then Application.Exit()
        End Sub
    End Module
End Namespace

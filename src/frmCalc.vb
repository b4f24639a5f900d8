' Runs a button-driven calculator form that builds an infix expression string in txtExpression
' from digit, operator, function and bracket presses, and passes that string to mcCalc for
' evaluation when equals is pressed. The operand being typed lives in lblResult and the pending
' operator in lblCalc. An operator, equals or closing bracket writes lblCalc and lblResult into
' the expression only while tugi says an operand is pending. The flags kans, PI and WCalc queue a
' display reset, which Num applies before each digit, point and "(" so the next digit starts a new
' operand. ProcessCmdKey turns keys into PerformClick calls, so keys and mouse clicks follow the
' same path.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Friend Class frmCalc
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Holds the last value evaluated by equals; the sign toggle negates this value and redisplays
	''' it.
	''' </summary>
	Dim WNumber As Double 'front end number
	''' <summary>
	''' True once the current operand has a decimal point, so the point button adds no second one.
	''' </summary>
	Dim WP As Boolean
	''' <summary>
	''' Set to -1 by an operator press; Num resets the display and sets it back to 0 on the next
	''' digit, and C also sets it to 0.
	''' </summary>
	Dim WCalc As Short
	''' <summary>
	''' True while the display holds the text "PI", so the next digit replaces that text instead of
	''' appending to it.
	''' </summary>
	Dim PI As Boolean
	''' <summary>
	''' Set by the function and bracket buttons so the next digit starts from "0" rather than
	''' extending the shown operand.
	''' </summary>
	Dim kans As Boolean
	''' <summary>
	''' True while lblResult holds an operand from a digit, point or PI press that is not yet in
	''' txtExpression; writers check it so an operand is never written twice.
	''' </summary>
	Public tugi As Boolean
	Public Ci As Integer
	'+- IO
	Public IO As Integer = 0
	
	' ---------------------------------------------------------------------------------
	' ### 【 四則演算のクリックイベント 】
	' ---------------------------------------------------------------------------------
	Private Sub cmdCalc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalc.Click
		' Indices 0 to 3 are the four operators and 4 is equals, matching the key map in
		' ProcessCmdKey.
		Dim Index As Short = cmdCalc.GetIndex(eventSender)
		Dim tmp_s As String
		Dim B As Integer
		Dim BC As Integer
		Dim bb As mcCalc
		
		' A point with no digits after it is dropped, so "0." is never written into the
		' expression.
		If lblResult.Text = "0." Then
			lblResult.Text = "0"
		End If
		tmp_s = cmdCalc(Index).Text
		
		' With an operand pending, the old operator and that operand are written, then the new
		' operator replaces lblCalc; pressing 1, +, 2, * leaves txtExpression "1+2" and lblCalc
		' "*". With nothing pending only lblCalc changes, so of two operators in a row the last
		' one wins.
		If tugi = True Then
			Select Case Index
				Case 0, 1, 2, 3
					txtExpression.Text = txtExpression.Text & lblCalc.Text & lblResult.Text
					lblCalc.Text = tmp_s
			End Select
		Else
			Select Case Index
				Case 0, 1, 2, 3
					lblCalc.Text = tmp_s
			End Select
		End If
		If Index = 4 Then
			If tugi = True Then
				txtExpression.Text = txtExpression.Text & lblCalc.Text & lblResult.Text
			End If
			' Removing one bracket kind and taking the length gives the length minus that
			' bracket's count, so comparing B and BC compares the counts; "(1+2" gives B 3 and BC
			' 4, so the ")" message reports 1 missing.
			B = txtExpression.Text.Replace("(", "").Length
			BC = txtExpression.Text.Replace(")", "").Length
			If B = BC Then
				bb = New mcCalc() '式計算クラス　初期化
				' Val turns the returned text into a Double, then the result is rounded to 15
				' places and at most 32 characters of its text are shown.
				WNumber = Val(bb.evaluate(txtExpression.Text)) '式をクラッスに入れて値を戻す
				lblResult.Text = Microsoft.VisualBasic.Left(Math.Round(WNumber, 15), 32)
				tugi = False
			ElseIf B > BC Then
				MessageBox.Show(" ( が" & CStr(B - BC) & "つ不足しています。")
			ElseIf B < BC Then
				MessageBox.Show(" ) が" & CStr(BC - B) & "つ不足しています。")
			End If
			' lblCalc takes this button's text on every equals press, even when the brackets do
			' not match, and Num clears the expression on the next digit when it reads "=".
			lblCalc.Text = tmp_s
		End If
		
		' An operator pressed straight after "(" or at the very start, with no operand before it,
		' is written as "(*" or a leading "*" on the next operator press; these steps drop a
		' dangling "*" or "/", while "+" and "-" stay in place.
		txtExpression.Text = txtExpression.Text.Replace("(*", "(")
		txtExpression.Text = txtExpression.Text.Replace("(/", "(")
		If txtExpression.Text.StartsWith("*") Then
			txtExpression.Text = txtExpression.Text.Remove(0, 1)
		End If
		If txtExpression.Text.StartsWith("/") Then
			txtExpression.Text = txtExpression.Text.Remove(0, 1)
		End If
		
		' WCalc = -1 makes Num reset lblResult on the next digit, so a new operand starts instead
		' of extending the shown one. WP is cleared so that operand may take its own decimal
		' point. IO is cleared as the expression is no longer one that the sign toggle wrapped.
		WP = False
		tugi = False
		WCalc = -1
		IO = 0
	End Sub
	
	' ---------------------------------------------------------------------------------
	' ### 【 Cボタンのクリックイベント 】
	' ---------------------------------------------------------------------------------
	Private Sub cmdClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClear.Click
		' Returns the display, expression and pending operator to their start state and clears
		' WCalc, PI, WP and IO, so no queued reset or sign wrapping carries over; kans and WNumber
		' are left as they are.
		lblResult.Text = "0"
		txtExpression.Text = ""
		lblCalc.Text = ""
		tugi = False
		WCalc = 0
		PI = False
		WP = False
		IO = 0
	End Sub
	
	' ---------------------------------------------------------------------------------
	' ### 【 終了クリックイベント 】
	' ---------------------------------------------------------------------------------
    Private Sub 終了XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了XToolStripMenuItem.Click
		Me.Close()

    End Sub

    Private Sub frmCalc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		' Fixed3D keeps the user from resizing the form.
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D

    End Sub

	Private Sub バージョン情報AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報AToolStripMenuItem.Click

		AboutBox1.Show()
	End Sub

	' キー入力
	Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
		' The exponent and root index boxes take their own keys while they have the focus.
		If ActiveControl Is TB1 OrElse ActiveControl Is TB2 Then Return MyBase.ProcessCmdKey(msg, keyData)
		' keyData carries the modifier bits, so Keys.S matches only an unshifted S and Keys.S +
		' Keys.Shift only a shifted one. Each mapped key clicks its button and returns True, so
		' the key is not also passed on to the focused control.
		Select Case keyData
			Case Keys.NumPad0, Keys.D0
				' 0 を入力
				Me._cmdNum_0.PerformClick()
				Return True
			Case Keys.NumPad1, Keys.D1
				' 1 を入力
				Me._cmdNum_1.PerformClick()
				Return True
			Case Keys.NumPad2, Keys.D2
				' 2 を入力
				Me._cmdNum_2.PerformClick()
				Return True
			Case Keys.NumPad3, Keys.D3
				' 3 を入力
				Me._cmdNum_3.PerformClick()
				Return True
			Case Keys.NumPad4, Keys.D4
				' 4 を入力
				Me._cmdNum_4.PerformClick()
				Return True
			Case Keys.NumPad5, Keys.D5
				' 5 を入力
				Me._cmdNum_5.PerformClick()
				Return True
			Case Keys.NumPad6, Keys.D6
				' 6 を入力
				Me._cmdNum_6.PerformClick()
				Return True
			Case Keys.NumPad7, Keys.D7
				' 7 を入力
				Me._cmdNum_7.PerformClick()
				Return True
			Case Keys.NumPad8, Keys.D8
				' 8 を入力
				Me._cmdNum_8.PerformClick()
				Return True
			Case Keys.NumPad9, Keys.D9
				' 9 を入力
				Me._cmdNum_9.PerformClick()
				Return True

			Case Keys.Decimal, Keys.OemPeriod
				' . を入力
				Me._cmdNum_10.PerformClick()
				Return True

			Case Keys.Add, Keys.Oemplus
				' + を入力
				Me._cmdCalc_0.PerformClick()
				Return True
			Case Keys.Subtract, Keys.OemMinus
				' - を入力
				Me._cmdCalc_1.PerformClick()
				Return True
			Case Keys.Multiply, Keys.OemSemicolon
				' * を入力
				Me._cmdCalc_2.PerformClick()
				Return True
			Case Keys.Divide, Keys.OemQuestion
				' / を入力
				Me._cmdCalc_3.PerformClick()
				Return True
			Case Keys.Enter
				' = を入力
				Me._cmdCalc_4.PerformClick()
				Return True

			Case Keys.L
				' log
				Me._kansu_0.PerformClick()
				Return True

			Case Keys.P
				' PI
				Me._kansu_1.PerformClick()
				Return True

			Case Keys.S + Keys.Shift
				' asin
				Me._kansu_2.PerformClick()
				Return True
			Case Keys.S
				' sin
				Me._kansu_3.PerformClick()
				Return True

			Case Keys.C + Keys.Shift
				' acos
				Me._kansu_4.PerformClick()
				Return True
			Case Keys.C
				' cos
				Me._kansu_5.PerformClick()
				Return True

			Case Keys.T + Keys.Shift
				' atan
				Me._kansu_6.PerformClick()
				Return True
			Case Keys.T
				' tan
				Me._kansu_7.PerformClick()
				Return True

			Case Keys.Q
				'√
				Me._kansu_8.PerformClick()
				Return True
			Case Keys.Q + Keys.Shift
				' XY√
				Me._kansu_9.PerformClick()
				Return True

			Case Keys.X
				' X2
				Me._kansu_10.PerformClick()
				Return True
			Case Keys.X + Keys.Shift
				' xxx
				Me._kansu_11.PerformClick()
				Return True

			Case Keys.OemOpenBrackets 'Keys "("
				' (
				Me._kansu_12.PerformClick()
				Return True
			Case Keys.OemCloseBrackets 'Keys ")"
				' )
				Me._kansu_13.PerformClick()
				Return True

			Case Keys.Delete, Keys.Clear
				' c
				Me.cmdClear.PerformClick()
				Return True

            Case Keys.Back    ' BackSpace
                    ' Backspace edits only the display text and falls back to "0" once it is
                    ' emptied; it does not touch tugi or the expression.
                    Dim KCL As Integer = lblResult.Text.Length
                    If KCL = 0 Then
                        lblResult.Text = "0"
                    Else
                        lblResult.Text = lblResult.Text.Remove(KCL - 1, 1)
                    End If
                    If lblResult.Text = "" Then
                        lblResult.Text = "0"
                    End If
                    ' Clearing WP once the point is gone lets the point button add one again.
                    If Not lblResult.Text.Contains(".") Then WP = False
		End Select

		' Unmapped keys, and Backspace after its edit, go on to the default handling.
		Return MyBase.ProcessCmdKey(msg, keyData)
	End Function

	Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
		Form1.Show()

	End Sub

    Private Sub cmdHanten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHanten.Click
        ' IO toggles between 0 and 1. The first press negates WNumber and wraps
        ' the expression, so "1+2" becomes "-(1+2)". The second press removes that wrapping. C, an
        ' operator and a new expression clear IO, so it is only removed while it is still in place.
        Select Case IO
            Case 0
                WNumber = WNumber * -1
                ' The display is rebuilt from WNumber rather than from the typed operand, so after
                ' 1+2= the first press shows -3.
                lblResult.Text = Microsoft.VisualBasic.Left(Math.Round(WNumber, 15), 32)
                txtExpression.Text = "-(" + txtExpression.Text + ")"
                IO = 1
            Case 1
                WNumber = WNumber * -1
                lblResult.Text = Microsoft.VisualBasic.Left(Math.Round(WNumber, 15), 32)
                ' Case 1 strips the first two characters and the last one, which is the "-(" and
                ' ")" that Case 0 added.
                txtExpression.Text = txtExpression.Text.Remove(0, 2)
                Dim KCY1 As Integer = txtExpression.Text.Length
                txtExpression.Text = txtExpression.Text.Remove(KCY1 - 1, 1)
                IO = 0
        End Select


    End Sub

    ''' <summary>
    ''' Applies every queued reset before a digit, point or "(" is entered. After equals, lblCalc
    ''' reads "=", so a new expression is started; each of kans, WCalc and PI resets the display to
    ''' "0", so the digit handler replaces it instead of appending.
    ''' </summary>
    Private Sub Num()
        If lblCalc.Text = "=" Then
            txtExpression.Text = ""
            lblCalc.Text = ""
            IO = 0
        End If
        If kans = True Then
            kans = False
            lblResult.Text = "0"
            WP = False
        End If
        If WCalc = -1 Then
            lblResult.Text = "0"
            WCalc = 0
        End If
        If PI Then
            lblResult.Text = "0"
            PI = False
            WP = False
        End If
    End Sub

    Private Sub _cmdNum_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdNum_0.Click
        Num()
        ' A shown "0" stays "0", so no leading zeros build up; "0." does not match, so zeros after
        ' a point are appended.
        If lblResult.Text = "0" Then
            lblResult.Text = "0"
        Else
            lblResult.Text += "0"
        End If
        tugi = True
    End Sub

    Private Sub _cmdNum_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdNum_1.Click
        Num()
        ' Replacing "0" rather than appending keeps "01" from forming; the handlers for 2 to 9
        ' follow the same pattern.
        If lblResult.Text = "0" Then
            lblResult.Text = "1"
        Else
            lblResult.Text = lblResult.Text + "1"
        End If
        ' Marks the display as an operand that the next operator, equals or ")" must write into
        ' the expression.
        tugi = True
    End Sub

    Private Sub _cmdNum_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdNum_2.Click
        Num()
        If lblResult.Text = "0" Then
            lblResult.Text = "2"
        Else
            lblResult.Text = lblResult.Text + "2"
        End If
        tugi = True
    End Sub

    Private Sub _cmdNum_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdNum_3.Click
        Num()
        If lblResult.Text = "0" Then
            lblResult.Text = "3"
        Else
            lblResult.Text = lblResult.Text + "3"
        End If
        tugi = True
    End Sub

    Private Sub _cmdNum_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdNum_4.Click
        Num()
        If lblResult.Text = "0" Then
            lblResult.Text = "4"
        Else
            lblResult.Text = lblResult.Text + "4"
        End If
        tugi = True
    End Sub

    Private Sub _cmdNum_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdNum_5.Click
        Num()
        If lblResult.Text = "0" Then
            lblResult.Text = "5"
        Else
            lblResult.Text = lblResult.Text + "5"
        End If
        tugi = True
    End Sub

    Private Sub _cmdNum_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdNum_6.Click
        Num()
        If lblResult.Text = "0" Then
            lblResult.Text = "6"
        Else
            lblResult.Text = lblResult.Text + "6"
        End If
        tugi = True
    End Sub

    Private Sub _cmdNum_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdNum_7.Click
        Num()
        If lblResult.Text = "0" Then
            lblResult.Text = "7"
        Else
            lblResult.Text = lblResult.Text + "7"
        End If
        tugi = True
    End Sub

    Private Sub _cmdNum_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdNum_8.Click
        Num()
        If lblResult.Text = "0" Then
            lblResult.Text = "8"
        Else
            lblResult.Text = lblResult.Text + "8"
        End If
        tugi = True
    End Sub

    Private Sub _cmdNum_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdNum_9.Click
        Num()
        If lblResult.Text = "0" Then
            lblResult.Text = "9"
        Else
            lblResult.Text = lblResult.Text + "9"
        End If
        tugi = True
    End Sub

    Private Sub _cmdNum_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdNum_10.Click
        Num()
        ' Only one decimal point per operand; WP is cleared by the operator buttons, by C, when Num
        ' resets the display after a function, bracket or PI, and when Backspace removes the point.
        If WP = False Then
            ' A shown "0" becomes "0.", and cmdCalc_Click turns a lone "0." back into "0".
            If lblResult.Text = "0" Then
                lblResult.Text = "0."
            Else
                lblResult.Text = lblResult.Text + "."
            End If
            WP = True
        End If
        tugi = True
    End Sub


    ''' <summary>
    ''' After a function consumes the operand, the display is reset to 0, and kans makes the next
    ''' digit start fresh. tugi is cleared, as the operand is now in txtExpression.
    ''' </summary>
    Private Sub kans2()
        lblResult.Text = "0"
        kans = True
        tugi = False
    End Sub

    Private Sub _kansu_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _kansu_0.Click

        ' When the display is "0", the pending operator and "log(" are written and the user closes it.
        ' Otherwise the shown operand is wrapped whole.
        If lblResult.Text = "0" Then
            ' The colon-joined clear of lblCalc keeps the operator from being written again when
            ' the user's own operand is later written after "log(".
            txtExpression.Text = txtExpression.Text + lblCalc.Text + "log(" : lblCalc.Text = ""
        Else
            txtExpression.Text = txtExpression.Text + lblCalc.Text + "log(" + lblResult.Text + ")"
        End If
        kans2()
    End Sub

    Private Sub _kansu_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _kansu_1.Click
        ' The literal text "PI" is the operand; with tugi set, the next operator or equals writes
        ' "PI" into the expression as it stands.
        lblResult.Text = "PI"
        PI = True
        tugi = True
    End Sub

    Private Sub _kansu_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _kansu_2.Click

        If lblResult.Text = "0" Then
            txtExpression.Text = txtExpression.Text + lblCalc.Text + "asin(" : lblCalc.Text = ""
        Else
            ' In this branch lblCalc is kept, but kans2 clears tugi, so the next operator only
            ' replaces it and nothing is written twice.
            txtExpression.Text = txtExpression.Text + lblCalc.Text + "asin(" + lblResult.Text + ")"
        End If
        kans2()
    End Sub

    Private Sub _kansu_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _kansu_3.Click

        If lblResult.Text = "0" Then
            txtExpression.Text = txtExpression.Text + lblCalc.Text + "sin(" : lblCalc.Text = ""
        Else
            txtExpression.Text = txtExpression.Text + lblCalc.Text + "sin(" + lblResult.Text + ")"
        End If
        kans2()
    End Sub

    Private Sub _kansu_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _kansu_4.Click

        If lblResult.Text = "0" Then
            txtExpression.Text = txtExpression.Text + lblCalc.Text + "acos(" : lblCalc.Text = ""
        Else
            txtExpression.Text = txtExpression.Text + lblCalc.Text + "acos(" + lblResult.Text + ")"
        End If
        kans2()
    End Sub

    Private Sub _kansu_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _kansu_5.Click

		If lblResult.Text = "0" Then
			txtExpression.Text = txtExpression.Text & lblCalc.Text & "cos(" : lblCalc.Text = ""
		Else
			' The function buttons write the pending operator from lblCalc ahead of the function.
			txtExpression.Text = txtExpression.Text & lblCalc.Text & "cos(" & lblResult.Text & ")"
		End If
		kans2()

    End Sub

    Private Sub _kansu_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _kansu_6.Click

        If lblResult.Text = "0" Then
            txtExpression.Text = txtExpression.Text + lblCalc.Text + "atan(" : lblCalc.Text = ""
        Else
            txtExpression.Text = txtExpression.Text + lblCalc.Text + "atan(" + lblResult.Text + ")"
        End If
        kans2()
    End Sub

    Private Sub _kansu_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _kansu_7.Click

        If lblResult.Text = "0" Then
            txtExpression.Text = txtExpression.Text + lblCalc.Text + "tan(" : lblCalc.Text = ""
        Else
            txtExpression.Text = txtExpression.Text + lblCalc.Text + "tan(" + lblResult.Text + ")"
        End If
        kans2()
    End Sub

    Private Sub _kansu_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _kansu_8.Click

        If lblResult.Text = "0" Then
            txtExpression.Text = txtExpression.Text + lblCalc.Text + "sqrt(" : lblCalc.Text = ""
        Else
            txtExpression.Text = txtExpression.Text + lblCalc.Text + "sqrt(" + lblResult.Text + ")"
        End If
        kans2()
    End Sub

    Private Sub _kansu_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _kansu_9.Click

        ' With the display at "0" the root applies to whatever the expression already ends with,
        ' such as a closing bracket, and lblCalc is not written. Otherwise, with txtExpression
        ' "1", lblCalc "+", display 8 and TB2 "3", the result is "1+8^(1/3)".
        If lblResult.Text = "0" Then
            ' The root index is taken as typed in TB2 and written as the power "^(1/n)".
            txtExpression.Text = txtExpression.Text + "^(1/" + TB2.Text + ")"
        Else
            txtExpression.Text = txtExpression.Text + lblCalc.Text + lblResult.Text + "^(1/" + TB2.Text + ")"
        End If
        kans2()
    End Sub

    Private Sub _kansu_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _kansu_10.Click

        If lblResult.Text = "0" Then
            ' Squaring is written as the power "^2" on the expression's end or on the shown
            ' operand.
            txtExpression.Text = txtExpression.Text + "^2"
        Else
            txtExpression.Text = txtExpression.Text + lblCalc.Text + lblResult.Text + "^2"
        End If
        kans2()
    End Sub

    Private Sub _kansu_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _kansu_11.Click

        If lblResult.Text = "0" Then
            ' The exponent is taken as typed in TB1; with display 2 and TB1 "3", "2^3" is written.
            txtExpression.Text = txtExpression.Text + "^" + TB1.Text
        Else
            txtExpression.Text = txtExpression.Text + lblCalc.Text + lblResult.Text + "^" + TB1.Text
        End If
        kans2()
    End Sub

    Private Sub _kansu_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _kansu_12.Click
        ' Like a digit, "(" applies the queued resets, then writes the pending operator before it.
        Num()
        txtExpression.Text = txtExpression.Text + lblCalc.Text + "("
        ' Clearing lblCalc stops the operator already written before "(" from being written again
        ' with the first operand inside it.
        lblCalc.Text = ""
        ' The display is left unchanged, but kans makes the next digit start a fresh operand.
        kans = True
    End Sub

	Private Sub _kansu_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _kansu_13.Click
		Dim KCB As Integer
		Dim KCB2 As Integer
		' KCB < KCB2 means there are more "(" than ")", so a bracket is still open; "(1+(2" gives
		' KCB 3 and KCB2 5. With no open bracket the expression is left unchanged.
		KCB = txtExpression.Text.Replace("(", "").Length
		KCB2 = txtExpression.Text.Replace(")", "").Length
		If KCB < KCB2 Then
			' The pending operator and operand are written before the bracket closes.
			If tugi Then txtExpression.Text = txtExpression.Text & lblCalc.Text & lblResult.Text : tugi = False
			txtExpression.Text = txtExpression.Text + ")"
		End If
		' Set in both cases, so the next digit replaces the shown operand rather than extending
		' one that was already written.
		kans = True
	End Sub

	Public Shared Function GetAppPath() As String
		' Returns the folder that holds the running assembly's file.
		Return System.IO.Path.GetDirectoryName( _
			System.Reflection.Assembly.GetExecutingAssembly().Location)
	End Function

	Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
		'CHMファイルを開く
		Dim helpPath As String = GetAppPath() & "\help.chm"

		' Opens help.chm from the same folder as the program, with this form as the help window's
		' parent.
		System.Windows.Forms.Help.ShowHelp( _
			Me, helpPath)
	End Sub
End Class

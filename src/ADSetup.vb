' Edits the adsetup settings row for one branch. These settings are default account codes, a
' default location, ageing periods, SMS and e-mail switches, the branch entry mode, a discount
' limit and FTP and picture settings. On load the form picks a branch, reads that branch's row and
' copies each non-null column into its control. Saving first inserts a bare row when the branch
' has none, then writes the fields back in two UPDATE statements through Exec_SQL, stopping at the
' first error message. Lookup buttons fill the account-code boxes through HelpShow, and Enter acts
' like Tab in text, combo and date fields.
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient


Public Class ADSetup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ActiInit is an enum-typed flag. Load resets it to Nothing, which is Empty or 0. The first
    ''' activation sets it to VariantType.Null, which is 1, so later activations return at once.
    ''' </summary>
    Dim ActiInit As VariantType
    Dim CurRec As VariantType
    Dim AddMode As VariantType
    Dim misErrors As VariantType
    ''' <summary>
    ''' mQuery holds the SQL text of the latest statement, so that error messages can show it beside
    ''' the failure.
    ''' </summary>
    Dim mQuery As String
    Dim MaxCode As VariantType
    Dim CurrCode As VariantType
    ''' <summary>
    ''' mErrMessage receives the result of Exec_SQL, and any non-blank value is treated as a
    ''' failure.
    ''' </summary>
    Dim mErrMessage As String

    ''' <summary>
    ''' Turns Enter into Tab for text boxes, combo boxes and date pickers, returning True so the
    ''' Enter key is consumed. Enter on any other control, and every other key, goes to the base
    ''' handling.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' The key code is taken from the message's WParam, so modifier bits carried in keyData
        ' play no part in the comparison.
        Dim keyCode As System.Windows.Forms.Keys = CType(msg.WParam.ToInt32(), System.Windows.Forms.Keys)

        Dim xMcType As String
        Select Case keyCode
            Case Keys.Enter
                ' Type names are compared upper-cased, so only controls whose class is named
                ' exactly TextBox, ComboBox or DateTimePicker match. Derived controls with other
                ' names fall through.
                xMcType = ActiveControl.GetType.Name.Trim.ToUpper
                If xMcType = "TextBox".ToUpper Then
                    System.Windows.Forms.SendKeys.Send("{tab}")
                    Return True
                ElseIf xMcType = "ComboBox".ToUpper Then
                    System.Windows.Forms.SendKeys.Send("{tab}")
                    Return True
                ElseIf xMcType = "DateTimePicker".ToUpper Then
                    System.Windows.Forms.SendKeys.Send("{tab}")
                    Return True
                End If
            Case Else
                Return MyBase.ProcessCmdKey(msg, keyData)
        End Select
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub ADSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dR As DataTable
        Dim xbranch As String
        Dim xversion As String = ""


        ' The version in the title is the file version of this form's own assembly dll in
        ' sComponentPath. When that file is absent, the title ends with "Ver. " and no number.
        Dim xassembly As String = Me.GetType.Assembly.GetName.Name
        xassembly = xassembly + ".dll"
        If System.IO.File.Exists(sComponentPath + "\" + xassembly) Then
            Dim v = FileVersionInfo.GetVersionInfo(sComponentPath + "\" + xassembly)
            xversion = v.FileVersion.ToString()
        End If
        Me.Text = sMenudesc & " @ " & sCompName & " (" & sUserId & ") Ver. " & xversion
        xbranch = ""
        ' HelpShow lets the user pick a branch. A blank result falls back to sBranCode; otherwise
        ' Val keeps only the leading number, so "12 Main" becomes 12.
        xbranch = HelpShow("brancode", Me.Name, Me.brancode.Text, "brancode")
        If Len(Trim(xbranch)) <= 0 Then
            brancode.Text = sBranCode
        Else
            brancode.Text = Val(xbranch)
        End If

        ActiInit = Nothing
        CurRec = Nothing
        AddMode = Nothing

        ' Val on the branch text makes the WHERE value a plain number, and empty text yields
        ' brancode=0.
        mQuery = "select * from adsetup where brancode=" & Val(Me.brancode.Text) & " "
        dR = GetData(dsnCompType, dsnCompStr, mQuery)
        ' Only the first row is read. If the branch has no row, the controls keep their designer
        ' values.
        If dR.Rows.Count >= 1 Then
            cashcode.Text = IIf(IsDBNull(dR.Rows(0)!cashcode), "", dR.Rows(0)!cashcode)
            bankcode.Text = IIf(IsDBNull(dR.Rows(0)!bankcode), "", dR.Rows(0)!bankcode)
            ' A NULL defaloca shows 0, whereas the NULL checks below leave their controls
            ' untouched.
            defaloca.Text = If(IsDBNull(dR.Rows(0)!defaloca), 0, Val(dR.Rows(0)!defaloca))
            If IsDBNull(dR.Rows(0)!ageperd1) Then
            Else
                AgePerd1.Text = Val(dR.Rows(0)!ageperd1)
            End If
            If IsDBNull(dR.Rows(0)!ageperd2) Then
            Else
                AgePerd2.Text = Val(dR.Rows(0)!ageperd2)
            End If
            If IsDBNull(dR.Rows(0)!ageperd3) Then
            Else
                AgePerd3.Text = Val(dR.Rows(0)!ageperd3)
            End If
            If IsDBNull(dR.Rows(0)!ageperd4) Then
            Else
                AgePerd4.Text = Val(dR.Rows(0)!ageperd4)
            End If
            ' Option flags count as on for any stored value of 1 or more, and as off for anything
            ' lower.
            If IsDBNull(dR.Rows(0)!smsoption) Then
            Else
                If Val(dR.Rows(0)!smsoption) >= 1 Then
                    SMSOption.Checked = True
                Else
                    SMSOption.Checked = False
                End If
            End If
            If IsDBNull(dR.Rows(0)!emailoption) Then
            Else
                If Val(dR.Rows(0)!emailoption) >= 1 Then
                    eMailOption.Checked = True
                Else
                    eMailOption.Checked = False
                End If
            End If
            ' The save stores 1 for global and 2 for by-entry. Any value up to 1, including 0,
            ' selects global here.
            If IsDBNull(dR.Rows(0)!SwBrGlobal_Entry) Then
            Else
                If Val(dR.Rows(0)!SwBrGlobal_Entry) <= 1 Then
                    SwBrGlobal.Checked = True
                Else
                    SwBrByentry.Checked = True
                End If
            End If
            If IsDBNull(dR.Rows(0)!retaildisclimit) Then
            Else
                retaildisclimit.Text = Val(dR.Rows(0)!retaildisclimit)
            End If
            If IsDBNull(dR.Rows(0)!SMSInvAmnt) Then
            Else
                If Val(dR.Rows(0)!SMSInvAmnt) >= 1 Then
                    SMSInvAmnt.Checked = True
                Else
                    SMSInvAmnt.Checked = False
                End If
            End If
            If IsDBNull(dR.Rows(0)!commcode2) Then
            Else
                commcode2.Text = dR.Rows(0)!commcode2
            End If
            If IsDBNull(dR.Rows(0)!commcode) Then
            Else
                commcode.Text = Trim(dR.Rows(0)!commcode)
            End If
            If IsDBNull(dR.Rows(0)!cartcode) Then
            Else
                cartcode.Text = Trim(dR.Rows(0)!cartcode)
            End If
            If IsDBNull(dR.Rows(0)!FTP_HostName) Then
            Else
                FTP_HostName.Text = Trim(dR.Rows(0)!FTP_HostName)
            End If
            If IsDBNull(dR.Rows(0)!FTP_UserName) Then
            Else
                FTP_UserName.Text = Trim(dR.Rows(0)!FTP_UserName)
            End If
            If IsDBNull(dR.Rows(0)!FTP_Password) Then
            Else
                FTP_Password.Text = Trim(dR.Rows(0)!FTP_Password)
            End If
            If IsDBNull(dR.Rows(0)!FTP_HostName_items) Then
            Else
                FTP_HostName_items.Text = Trim(dR.Rows(0)!FTP_HostName_items)
            End If
            If IsDBNull(dR.Rows(0)!FTP_UserName_items) Then
            Else
                FTP_UserName_items.Text = Trim(dR.Rows(0)!FTP_UserName_items)
            End If
            If IsDBNull(dR.Rows(0)!FTP_Password_items) Then
            Else
                FTP_Password_items.Text = Trim(dR.Rows(0)!FTP_Password_items)
            End If
            If IsDBNull(dR.Rows(0)!Web_PictUrl) Then
            Else
                Web_PictUrl.Text = Trim(dR.Rows(0)!Web_PictUrl)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only records that the form has been activated once; nothing else runs on activation.
    ''' </summary>
    Private Sub ADSetup_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If ActiInit > 0 Then Exit Sub
        ActiInit = VariantType.Null
    End Sub

    Private Sub cmdsav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSav.Click
        Dim dR As DataTable

        ' misErrors is cleared just before the test, so the save branch below runs on every click.
        misErrors = Nothing
        If misErrors > 0 Then
        Else
            mQuery = "select * from adsetup where brancode=" & Val(Me.brancode.Text) & " "
            dR = GetData(dsnCompType, dsnCompStr, mQuery)
            ' The UPDATEs need an existing row, so a missing branch row is first created with only
            ' brancode and iscancel=0. An insert error stops the save.
            If dR.Rows.Count <= 0 Then
                mQuery = "Insert Into adsetup(brancode,iscancel) "
                mQuery = mQuery & "values(" & Val(Me.brancode.Text) & ",0) "
                mErrMessage = Exec_SQL(dsnCompType, dsnCompStr, mQuery)
                If Len(Trim(mErrMessage)) > 0 Then
                    MsgBox(mErrMessage & " - " & mQuery)
                    Exit Sub
                End If
            End If
            mQuery = "Update adsetup Set "
            ' Text values are trimmed and their single quotes doubled to keep each SQL literal
            ' intact, so O'Neil is written as 'O''Neil'.
            mQuery = mQuery & "cashcode='" & Replace(Trim(cashcode.Text), "'", "''") & "',"
            mQuery = mQuery & "bankcode='" & Replace(Trim(bankcode.Text), "'", "''") & "',"
            ' Numeric fields pass through Val, so "15.5kg" stores 15.5 and a blank box stores 0.
            mQuery = mQuery & "defaloca=" & Val(defaloca.Text) & ","
            mQuery = mQuery & "commcode='" & Replace(Trim(commcode.Text), "'", "''") & "',"
            mQuery = mQuery & "commcode2='" & Replace(Trim(commcode2.Text), "'", "''") & "',"
            mQuery = mQuery & "cartcode='" & Replace(Trim(cartcode.Text), "'", "''") & "',"
            mQuery = mQuery & "iscancel=0 "
            mQuery = mQuery & "Where brancode=" & Val(Me.brancode.Text) & " "
            mErrMessage = Exec_SQL(dsnCompType, dsnCompStr, mQuery)
            ' An error shows the message with the failing query and exits. A failure here
            ' therefore skips the second UPDATE and leaves the form open.
            If Len(Trim(mErrMessage)) > 0 Then MsgBox(mErrMessage & " - " & mQuery) : Exit Sub

            ' The second statement writes the FTP, picture, ageing, option and limit columns. Each
            ' checkbox becomes 1 or 0, matching the >=1 test in Load.
            mQuery = "Update adsetup Set "
            mQuery = mQuery & "FTP_HostName='" & Replace(Trim(FTP_HostName.Text), "'", "''") & "',"
            mQuery = mQuery & "FTP_UserName='" & Replace(Trim(FTP_UserName.Text), "'", "''") & "',"
            mQuery = mQuery & "FTP_Password='" & Replace(Trim(FTP_Password.Text), "'", "''") & "',"
            mQuery = mQuery & "FTP_HostName_items='" & Replace(Trim(FTP_HostName_items.Text), "'", "''") & "',"
            mQuery = mQuery & "FTP_UserName_items='" & Replace(Trim(FTP_UserName_items.Text), "'", "''") & "',"
            mQuery = mQuery & "FTP_Password_items='" & Replace(Trim(FTP_Password_items.Text), "'", "''") & "',"
            mQuery = mQuery & "Web_PictUrl='" & Replace(Trim(Web_PictUrl.Text), "'", "''") & "',"
            mQuery = mQuery & "ageperd1=" & Val(AgePerd1.Text) & ","
            mQuery = mQuery & "ageperd2=" & Val(AgePerd2.Text) & ","
            mQuery = mQuery & "ageperd3=" & Val(AgePerd3.Text) & ","
            mQuery = mQuery & "ageperd4=" & Val(AgePerd4.Text) & ","
            mQuery = mQuery & "smsoption=" & IIf(SMSOption.Checked = True, 1, 0) & ","
            mQuery = mQuery & "emailoption=" & IIf(eMailOption.Checked = True, 1, 0) & ","
            ' Global entry mode saves 1 and by-entry mode saves 2, which Load reads back through
            ' its <=1 test.
            mQuery = mQuery & "SwBrGlobal_Entry=" & IIf(SwBrGlobal.Checked = True, 1, 2) & ","
            mQuery = mQuery & "retaildisclimit=" & Val(retaildisclimit.Text) & ","
            mQuery = mQuery & "SMSInvAmnt=" & IIf(SMSInvAmnt.Checked = True, 1, 0) & ","
            mQuery = mQuery & "iscancel=0 "
            mErrMessage = Exec_SQL(dsnCompType, dsnCompStr, mQuery)
            If Len(Trim(mErrMessage)) > 0 Then MsgBox(mErrMessage & " - " & mQuery) : Exit Sub

            ' The form closes only after both UPDATE statements have returned no error message.
            MsgBox("Configuration Saved ............ successfully!")
            Me.Close()
        End If

    End Sub

    Private Sub cmdext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExt.Click
        Me.Close()
    End Sub

    Private Sub h_purcstax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Opens the account lookup, passing the current code. Its return value replaces the box text,
    ''' and focus goes back to the box.
    ''' </summary>
    Private Sub h_cashcode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h_cashcode.Click
        cashcode.Text = HelpShow("acctcode", Me.Name, (cashcode.Text), "acctcode")
        cashcode.Focus()
    End Sub
    Private Sub h_bankcode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h_bankcode.Click
        bankcode.Text = HelpShow("acctcode", Me.Name, (bankcode.Text), "acctcode")
        bankcode.Focus()
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ExitToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem2.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The commission and cart code buttons below use the same lookup pattern, each filling and
    ''' refocusing its own box.
    ''' </summary>
    Private Sub h_commcode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h_commcode.Click
        commcode.Text = HelpShow("acctcode", Me.Name, (commcode.Text), "acctcode")
        commcode.Focus()
    End Sub
    Private Sub h_commcode2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h_commcode2.Click
        commcode2.Text = HelpShow("acctcode", Me.Name, (commcode2.Text), "acctcode")
        commcode2.Focus()
    End Sub
    Private Sub h_cartcode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h_cartcode.Click
        cartcode.Text = HelpShow("acctcode", Me.Name, (cartcode.Text), "acctcode")
        cartcode.Focus()
    End Sub
End Class

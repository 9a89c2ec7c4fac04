Option Strict Off
Option Explicit On
Partial Friend Class Driver
	Inherits System.Windows.Forms.Form

    Public WithEvents cmdSettings As System.Windows.Forms.Button
    Public WithEvents btnGo As System.Windows.Forms.Button
    Public WithEvents comboTest As System.Windows.Forms.ComboBox
    Public WithEvents txtMessageType As System.Windows.Forms.TextBox
    Public WithEvents txtApproved As System.Windows.Forms.TextBox
    Public WithEvents txtAVSCode As System.Windows.Forms.TextBox
    Public WithEvents txtCAVVRespCode As System.Windows.Forms.TextBox
    Public WithEvents txtResponseCode As System.Windows.Forms.TextBox
    Public WithEvents txtAuthCode As System.Windows.Forms.TextBox
    Public WithEvents txtMCRecurringAdviceCode As System.Windows.Forms.TextBox
    Public WithEvents txtCardType As System.Windows.Forms.TextBox
    Public WithEvents txtCVV2Code As System.Windows.Forms.TextBox
    Public WithEvents txtGood As System.Windows.Forms.TextBox
    Public WithEvents txtAuthTxRef As System.Windows.Forms.TextBox
    Public WithEvents txtAutoAuthFlexRequestedAmt As System.Windows.Forms.TextBox
    Public WithEvents txtAuthApproved As System.Windows.Forms.TextBox
    Public WithEvents txtAuthStatus As System.Windows.Forms.TextBox
    Public WithEvents txtFailedAccountNumber As System.Windows.Forms.TextBox
    Public WithEvents txtRedeemedAmount As System.Windows.Forms.TextBox
    Public WithEvents txtAcountBalance As System.Windows.Forms.TextBox
    Public WithEvents txtCustomerRefNum As System.Windows.Forms.TextBox
    Public WithEvents txtProfileAction As System.Windows.Forms.TextBox
    Public WithEvents txtProfileProcStatus As System.Windows.Forms.TextBox
    Public WithEvents txtTxRefNum As System.Windows.Forms.TextBox
    Friend WithEvents txtMessage As System.Windows.Forms.RichTextBox
    Friend WithEvents txtTransStatus As System.Windows.Forms.TextBox

    ''' <summary>
    ''' A ReqType that matches no Case returns Nothing. The Process call in btnGo_Click then fails
    ''' and the Catch handles it. Case strings must match the combo item text exactly.
    ''' </summary>
    Function createRequest(ByRef ReqType As String) As Dorvelio.Transaction
        Select Case ReqType
            Case "Credit Card Authorization"
                createRequest = createAuth()
            Case "Credit Card Capture"
                createRequest = createCapture()
            Case "Void"
                createRequest = createVoid()
            Case "PartialVoid"
                createRequest = createPartialVoid()
            Case "Credit Card Recurring Auth-Capture"
                createRequest = createRecurringAuthCap()
            Case "eCommerce Refund"
                createRequest = createeCommerceRefund()
            Case "Credit Card Recurring Refund"
                createRequest = createRecurringRefund()
            Case "Credit Card Forced Authorization"
                createRequest = createForcedAuth()
            Case "ECP Authorization"
                createRequest = createECPAuth()
            Case "ECP Capture"
                createRequest = createECPCapture()
            Case "ECP Forced Authorization"
                createRequest = createECPForcedAuth()
            Case "ECP Refund"
                createRequest = createECPRefund()
            Case "SwitchSolo Authorization"
                createRequest = createSwitchSoloAuth()
            Case "SwitchSolo Capture"
                createRequest = createSwitchSoloCapture()
            Case "SwitchSolo Refund"
                createRequest = createSwitchSoloRefund()
            Case "Purchase Card 2 Auth"
                createRequest = createPC2Auth()
            Case "Purchase Card 2 Recurring Auth-Capture"
                createRequest = createPC2RecurringAuthCapture()
            Case "eFalcon Auth-Capture"
                createRequest = createEFalconAuthCapture()
            Case "Batch Settlement"
                createRequest = createBatchSettlement()
            Case "Profile CRUD"
                createRequest = createProfileInfomation()
            Case "FlexCache StandAlone Request"
                createRequest = createFlexCacheStandAlone()
            Case "FlexCache Batch Request"
                createRequest = createFlexCacheBatch()
            Case "FlexCache Void"
                createRequest = createFlexCacheVoid()
            Case "FlexCache Mark For Capture"
                createRequest = createFlexCacheMFC()
            Case "Moto"
                createRequest = createMoto()
            Case "Moto Refund"
                createRequest = createMotoRefund()
            Case "MC Secure Code"
                createRequest = createMCSecureCode()
            Case "Purchase Card 3 Auth"
                createRequest = createPC3Auth()
            Case "Prior Authorization"
                createRequest = createPriorAuthorization()
            Case "Verified By Visa"
                createRequest = createVerifiedByVisa()
            Case "BML Authorization"
                createRequest = createBMLAuthorization()
            Case "PINless Debit Authorization"
                createRequest = createPINlessAuthorization()
            Case "EUDD"
                createRequest = createEUDD()
        End Select
	End Function
	
	Private Sub btnGo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
		Dim myResponse As Dorvelio.Response
		Dim myTransaction As Dorvelio.Transaction
		
		Try
			
			' Every field is cleared first so values from the last request don't stay next to a
			' response that lacks them.
			txtApproved.Text = ""
			txtAuthCode.Text = ""
			txtMessage.Text = ""
			txtGood.Text = ""
			txtTxRefNum.Text = ""
			txtCVV2Code.Text = ""
			txtAVSCode.Text = ""
			txtCardType.Text = ""
			txtResponseCode.Text = ""
			txtTransStatus.Text = ""
			txtCAVVRespCode.Text = ""
			txtMCRecurringAdviceCode.Text = ""
			txtRedeemedAmount.Text = ""
			txtFailedAccountNumber.Text = ""
			txtAcountBalance.Text = ""
			txtAuthApproved.Text = ""
			txtAuthTxRef.Text = ""
			txtAutoAuthFlexRequestedAmt.Text = ""
			txtAuthStatus.Text = ""
			txtMessageType.Text = ""
			txtProfileAction.Text = ""
			txtProfileProcStatus.Text = ""
			txtCustomerRefNum.Text = ""
            

			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            ' Both buttons are re-enabled on both the success and exception paths.
            btnGo.Enabled = False
            cmdSettings.Enabled = False
			
            myTransaction = createRequest(comboTest.Text)
            myResponse = myTransaction.Process
			
			txtGood.Text = myResponse.Good
			txtApproved.Text = myResponse.Approved
			txtAuthCode.Text = myResponse.AuthCode
			txtMessage.Text = myResponse.Message
			txtTxRefNum.Text = myResponse.TxRefNum
			' Stored on the settings form after every response, whether approved or declined,
			' replacing the previous value.
			frmSettings.DefInstance.TxRefNumHold = myResponse.TxRefNum
			txtCVV2Code.Text = myResponse.CVV2ResponseCode
			txtAVSCode.Text = myResponse.AVSResponseCode
			txtCardType.Text = myResponse("CardType")
			txtResponseCode.Text = myResponse.ResponseCode
			txtTransStatus.Text = myResponse.Status.ToString
			txtCAVVRespCode.Text = myResponse("CAVVRespCode")
			txtMCRecurringAdviceCode.Text = myResponse("RecurringAdviceCd")
			txtMessageType.Text = myResponse("MessageType")
			
			' For Profile CRUD, txtMessage is overwritten with the profile message in place of the
			' response Message.
			If comboTest.Text = "Profile CRUD" Then
				txtProfileAction.Text = myResponse("CustomerProfileAction")
				txtProfileProcStatus.Text = myResponse("ProfileProcStatus")
				txtCustomerRefNum.Text = myResponse("CustomerRefNum")
				txtMessage.Text = myResponse("CustomerProfileMessage")
			End If
			
			' This runs for every transaction type when profiles are enabled. For Profile CRUD it
			' rereads the same three fields.
			If frmSettings.DefInstance.cbUseProfile.CheckState = System.Windows.Forms.CheckState.Checked Then
				txtProfileAction.Text = myResponse("CustomerProfileAction")
				txtProfileProcStatus.Text = myResponse("ProfileProcStatus")
				txtCustomerRefNum.Text = myResponse("CustomerRefNum")
			End If
			
            ' Void also shows the FlexCache redeemed-amount and balance fields.
            If comboTest.Text = "FlexCache StandAlone Request" Or comboTest.Text = "Void" Or comboTest.Text = "FlexCache Batch Request" Or comboTest.Text = "FlexCache Mark For Capture" Then
                txtRedeemedAmount.Text = myResponse("FlexRedeemedAmt")
                txtFailedAccountNumber.Text = myResponse("BatchFailedAcctNum")
                txtAcountBalance.Text = myResponse("FlexAcctBalance")
            End If

            ' Relies on txtCardType having been filled from this response above. Auto-auth fields
            ' appear only for the "FC" card type.
            If comboTest.Text = "FlexCache Mark For Capture" And txtCardType.Text = "FC" Then
                txtAuthApproved.Text = myResponse("AutoAuthStatusMsg")
                txtAuthTxRef.Text = myResponse("AutoAuthTxRefNum")
                txtAutoAuthFlexRequestedAmt.Text = myResponse("AutoAuthFlexRequestedAmt")
                txtAuthStatus.Text = myResponse("AutoAuthProcStatus")
            End If

            ' The cursor and buttons are restored before incrementOrderID runs.
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            btnGo.Enabled = True
            cmdSettings.Enabled = True

			' Incremented only after the response is read, so this request keeps the order ID it
			' was built with.
			incrementOrderID()
            myResponse = Nothing
            myTransaction = Nothing

		Catch myException As Exception
			MsgBox(myException.ToString)
			' The order ID also advances after a failure, so every attempt uses up a number.
			incrementOrderID()
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			cmdSettings.Enabled = True
			btnGo.Enabled = True
		End Try
		
	End Sub
	
	Private Sub incrementOrderID()
		' Any runtime error is skipped and the next statement runs. A non-numeric OrderID leaves
		' myOrderID at 0, so OrderID becomes "1". At Integer.MaxValue the +1 overflows, is
		' skipped, and OrderID stays the same.
		On Error Resume Next
		
		If frmSettings.DefInstance.AutoIncrementOrderID Then
			Dim myOrderID As Integer
			
			' CInt drops leading zeros, so "00123" is written back as "124".
			myOrderID = CInt(frmSettings.DefInstance.OrderID)
			
			myOrderID = myOrderID + 1
			
			frmSettings.DefInstance.OrderID = CStr(myOrderID)
			
			frmSettings.DefInstance.txtOrderID.Text = frmSettings.DefInstance.OrderID
		End If

	End Sub
	
	Private Sub cmdSettings_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		' Opened modally with this form as owner, so Driver can't be used until Settings closes.
		frmSettings.DefInstance.ShowDialog(Me)
	End Sub
End Class

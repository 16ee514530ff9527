' Builds modal message boxes with the MessageBoxEx library and turns the clicked button into a
' MsgBoxResult. A caller picks a MessageType, and GetMsgObj maps it to a text template, caption,
' button set and icon. It fills the template's placeholders from the caller's params and returns a
' configured box. GetMessage keeps only the formatted text, while Show displays the box and passes
' the returned button string through GetResult. ShowMsg takes the same display-and-translate path
' for free text supplied by the caller, with an optional box name.
Imports System.Windows.Forms
Imports Utils.MessageBoxExLib
Public Class FendarenMsg

    ''' <summary>
    ''' Runs the full GetMsgObj build, including asking MessageBoxExManager for a box, but only
    ''' reads the formatted Text back, so nothing is displayed.
    ''' </summary>
    Public Shared Function GetMessage(Msg As MessageType, ParamArray Params As String()) As String
        Return GetMsgObj(Msg, Params).Text
    End Function
    ''' <summary>
    ''' Show on the box returns the caption of the pressed button as a string, and GetResult maps
    ''' that string to a MsgBoxResult.
    ''' </summary>
    Public Shared Function Show(Msg As MessageType, ParamArray Params As String()) As MsgBoxResult
        Return GetResult(GetMsgObj(Msg, Params).Show())
    End Function


    ''' <summary>
    ''' Each message type sets all four of text, caption, buttons and icon. Placeholders in the text
    ''' are resolved only after the Select. A value outside the enum matches no case, which leaves
    ''' Txt and cpt empty and Btn at its default of 0, which is MessageBoxButtons.OK.
    ''' </summary>
    Private Shared Function GetMsgObj(Msg As MessageType, ParamArray Params As String()) As MessageBoxEx
        Dim Txt As String = ""
        Dim cpt As String = ""
        Dim Btn As MessageBoxButtons
        Dim Ico As MessageBoxExIcon
        Select Case Msg
            Case MessageType.DeleteItem
                Txt = "Are you sure you want to delete {0} ?"
                cpt = "Delete"
                Btn = MessageBoxButtons.YesNo
                Ico = MessageBoxExIcon.Hand
            Case MessageType.ValidationNoNumberEntered
                Txt = "Error! No number value entered for {0}"
                cpt = "Error"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Stop
            Case MessageType.ValidationNoTextValueEntered
                Txt = "Error! No text value entered for {0}"
                cpt = "Error"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Stop
            Case MessageType.ErrorAuthenticationCantConnect
                Txt = "Error! Connecting with User Authentication Server (Database)"
                cpt = "Error"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Stop
            Case MessageType.ErrorAuthenticationUserInactive
                ' Chr(13) & Chr(10) is a carriage return plus line feed, so the box shows the text
                ' on separate lines.
                Txt = "Your User is InActive." & Chr(13) & Chr(10) & "Please contact system administrator."
                cpt = "Error"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Stop
            ' Assigning Txt after the other fields, as in this and later cases, has the same
            ' effect as assigning it first, because nothing is read until after End Select.
            Case MessageType.ErrorAuthenticationUserLocked
                cpt = "Error"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Stop
                Txt = "Your User has been locked down." & Chr(13) & Chr(10) & "Because of several time of entering wrong password." & Chr(13) & Chr(10) & "Please contact System Administrator to Activate your user."
            Case MessageType.ErrorAuthenticationUserPassWrong
                cpt = "Error"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Stop
                Txt = "Error! Username or Password is Wrong!"
            Case MessageType.ErrorAuthenticationUserValidityFinish
                cpt = "Error"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Stop
                Txt = "Error! Your user validity time period finish." & Chr(13) & Chr(10) & "Please contact System Administrator"
            Case MessageType.ErrorFirstCorrectErrors
                cpt = "Error"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Stop
                Txt = "Error! First you should correct the errors"
            Case MessageType.ErrorRecordNotFound
                cpt = "Error"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Stop
                Txt = "Error! Record not Found."
            Case MessageType.ErrorRecordNotFoundWithParam
                cpt = "Error"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Stop
                Txt = "Error! Record not Found. For {0}"
            ' YesNoCancel gives the caller three outcomes, so Cancel must be handled separately
            ' from No.
            Case MessageType.AskSaveChanges
                Txt = "You have made some changes to the values don't you want to save it?"
                cpt = "Save"
                Btn = MessageBoxButtons.YesNoCancel
                Ico = MessageBoxExIcon.Stop
            Case MessageType.InformationDataSaved
                Txt = "Data Saved Succesfully"
                cpt = "Save"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Information
            Case MessageType.ValidationTextNotEnteredFor
                Txt = "Text Not Entered For {0}"
                cpt = "Error"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Stop
            Case MessageType.ErrorLogonNameExists
                Txt = "Error! Logon name exist, Choose another Logon name."
                cpt = "Error"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Stop
            Case MessageType.ProcessErrorUpdFund
                Txt = "Error! Unable to Update Fund {0}"
                cpt = "Error, Update Fund"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Stop
            Case MessageType.ProcessErrorUnableCreateRecord
                Txt = "Error! Unable to Create Record {0}"
                cpt = "Error, Create Record"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Stop
            Case MessageType.UnitPricingErrorUnableToLocateSetting
                ' This template is one of two that use {1}, so a caller must pass at least two
                ' params here, for example a fund and a date.
                Txt = "Unable to Locate Current Unit Pricing Setting for : {0} On Date : {1}"
                cpt = "Error, Setting Not Found"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Stop
            ' YesNo makes the answer meaningful to the caller: GetResult returns Yes or No
            ' depending on the choice.
            Case MessageType.UnitPricingQuesRecloseUnitPricing
                cpt = "Re-Close Unit Pricing"
                Btn = MessageBoxButtons.YesNo
                Ico = MessageBoxExIcon.Stop
                Txt = "Warning! Fund {0} has been closed, do you wish to Re-Closed?"
            Case MessageType.ErrorLockNotActive
                Txt = "Error! The software is not activate, Please first activate the software."
                cpt = "Error"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Stop
            Case MessageType.ErrorClientInValid
                Txt = "Error! You should update the software to the new version."
                cpt = "Error"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Stop
            Case MessageType.SystemErr0011
                Txt = "Error! Unable to retrieve {0}."
                cpt = "System Error"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Stop
            Case MessageType.FundPricingMissinginDB
                ' Like UnitPricingErrorUnableToLocateSetting, this needs two params. Passing only
                ' the fund makes String.Format throw on {1}.
                Txt = "Error! Unit Pricing record for Fund {0} on {1} is missing in the database."
                cpt = "Error, Unit Pricing Not Found"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Stop
            Case MessageType.no_record_found
                Txt = "Error! No record found for {0}."
                cpt = "Error"
                Btn = MessageBoxButtons.OK
                Ico = MessageBoxExIcon.Stop
        End Select
        ' Params fill the {n} placeholders in order, so each message needs as many params as its
        ' highest index plus one or String.Format throws FormatException;
        ' UnitPricingErrorUnableToLocateSetting and FundPricingMissinginDB need two. Extra params
        ' are ignored. For example, DeleteItem with "Fund A" gives "Are you sure you want to
        ' delete Fund A ?".
        Txt = String.Format(Txt, Params)
        ' Passing Nothing creates an unnamed box, unlike ShowMsg, which can pass a caller-supplied
        ' name.
        Dim Msg2 As MessageBoxEx = MessageBoxExManager.CreateMessageBox(Nothing)
        Msg2.Icon = Ico
        Msg2.Caption = cpt
        Msg2.Text = Txt
        ' AddButtons takes the standard Windows Forms button set, so the returned string is the
        ' text of one of those buttons.
        Msg2.AddButtons(Btn)
        Return Msg2
    End Function

    ''' <summary>
    ''' Every member currently has a matching Case in GetMsgObj. A new member added without one
    ''' produces a box with empty text and caption.
    ''' </summary>
    Public Enum MessageType
        DeleteItem
        ValidationNoTextValueEntered
        ValidationNoNumberEntered
        ValidationTextNotEnteredFor

        ErrorAuthenticationCantConnect

        ErrorAuthenticationUserInactive

        ErrorAuthenticationUserLocked
        ErrorAuthenticationUserPassWrong
        ErrorAuthenticationUserValidityFinish

        ErrorFirstCorrectErrors
        ErrorRecordNotFound
        ErrorRecordNotFoundWithParam
        ErrorLogonNameExists
        ErrorLockNotActive
        ErrorClientInValid
        AskSaveChanges
        InformationDataSaved

        ProcessErrorUpdFund
        ProcessErrorUnableCreateRecord

        UnitPricingErrorUnableToLocateSetting
        UnitPricingQuesRecloseUnitPricing

        SystemErr0011
        FundPricingMissinginDB
        no_record_found
    End Enum

    ''' <summary>
    ''' Unlike the MessageType path, Text is not run through String.Format, so braces in it appear
    ''' literally and no params are needed. With only Text given, the box has an empty caption, an
    ''' OK button and no icon.
    ''' </summary>
    Public Shared Function ShowMsg(Text As String, Optional Caption As String = "", Optional Buttons As MessageBoxButtons = MessageBoxButtons.OK, Optional Icon As MessageBoxExIcon = MessageBoxExIcon.None, Optional Name As String = "") As MsgBoxResult
        Dim Msg As MessageBoxEx

        ' A non-empty Name is forwarded to CreateMessageBox. An empty one falls back to Nothing,
        ' the same unnamed creation GetMsgObj uses.
        If Name <> "" Then
            Msg = MessageBoxExManager.CreateMessageBox(Name)
        Else
            Msg = MessageBoxExManager.CreateMessageBox(Nothing)
        End If
        Msg.Icon = Icon
        Msg.Caption = Caption
        Msg.Text = Text
        Msg.AddButtons(Buttons)
        Return GetResult(Msg.Show())
    End Function


    ''' <summary>
    ''' Compares the button string against these exact spellings. The OK button must come back as
    ''' "Ok" to map to MsgBoxResult.Ok.
    ''' </summary>
    Private Shared Function GetResult(Str As String) As MsgBoxResult
        Select Case Str
            Case "Abort"
                Return MsgBoxResult.Abort
            Case "Cancel"
                Return MsgBoxResult.Cancel
            Case "Ignore"
                Return MsgBoxResult.Ignore
            Case "No"
                Return MsgBoxResult.No
            Case "Ok"
                Return MsgBoxResult.Ok
            Case "Retry"
                Return MsgBoxResult.Retry
            Case "Yes"
                Return MsgBoxResult.Yes
        End Select
        ' Any string not listed, including an empty one, reaches this line. Nothing for an enum is
        ' 0, which is not one of MsgBoxResult's named values, so callers testing for a specific
        ' result see no match.
        Return Nothing
    End Function


End Class

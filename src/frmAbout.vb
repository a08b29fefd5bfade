Option Strict On
Option Explicit On

Imports System.IO

Public Class frmAbout
    Const MiRegFileName As String = "Register.ini"
    Dim NumDaysRemaining As Long = 0
    Dim ValidDriveVolume As Boolean = False

    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblProgram.Text = "ToDo"
        lblVersion.Text = "Version 2.28"
        lblCopyright.Text = "Copyright 2004 Dalvotia. All rights reserved."
        lblWebsite.Text = "https://dalvotia.example"
        lblAuthor.Text = "Author:-"
        lblEmail.Text = "info@dalvotia.example"
        lblLicensed.Text = "This product is licensed to:"
        lblRegistrant.Text = "UNREGISTERED"
        lblExpiryDate.Text = "Expiry date: " & "17/02/2026"
        lblDaysRemaining.Text = "Days remaining:  "
        lblSerialNumber.Text = "Serial number: " & "00-0000-0000-0028"

        frmGeneral.Pause(500)

        ' The checks run in this order and any failure ends the process, so later checks are
        ' skipped. CheckExpiryDate must run before CheckReminder, which reads NumDaysRemaining.
        CheckForFlashDrive()
        CheckRegister()
        CheckExpiryDate()
        CheckReminder()
        CheckTimeLock()
    End Sub

    Private Sub CheckForFlashDrive()
        Dim MyMsg As String = ""

        MyMsg = "Please insert the 'Dalvotia ToDo' flash drive into a USB port"

        If frmToDo.chkLogoClicked.Checked = True Then
            ' JUST CARRY ON WITH OUT CHECKING FOR ANY DRIVE
        Else
            ' Check Drive
            Call DriveCheck()
            ' The user gets one retry after the prompt; a second miss ends the program.
            If ValidDriveVolume = False Then
                MsgBox(MyMsg, vbInformation, lblProgram.Text)

                ' Check Drive Again
                Call DriveCheck()
                If ValidDriveVolume = False Then
                    Dispose()
                    End

                End If ' not to close program
            End If ' Check Drive
        End If
    End Sub

    Private Sub DriveCheck()
        ' This only ever sets ValidDriveVolume to True and never resets it, so the flag stays set
        ' once a matching drive has been seen.
        For Each Drive As IO.DriveInfo In FileIO.FileSystem.Drives
            ' A drive that throws is reported and then skipped, and the loop goes on to the next
            ' drive.
            Try
                If Drive.IsReady Then
                    If Drive.VolumeLabel = "Dalvotia ToDo" Then
                        ValidDriveVolume = True
                        Exit Sub
                    End If
                End If

            Catch ex As Exception
                MessageBox.Show(ex.Message)
                frmToDo.MiExMsg(Err.Description, Err.Number, "frmAbout", "DriveCheck")
            End Try
        Next Drive
    End Sub

    Private Sub CheckRegister()
        Dim FilePath As String = frmToDo.AppFilePath
        FilePath &= "\" & MiRegFileName

        ' check if register details have been entered
        If My.Computer.FileSystem.FileExists(FilePath) Then

            Call OpenRegFile()
        Else
            MsgBox("Registration NOT found" & vbCrLf & vbCrLf & "Access denied!", vbExclamation, "Dalvotia")
            Dispose()
            End
        End If
    End Sub

    Private Sub OpenRegFile()
        ' Open the Register File
        Dim FilePath As String = frmToDo.AppFilePath
        Dim SR As StreamReader
        Dim TextLine As String = ""
        Dim SearchIndex As Integer = 0
        ' These are only the marker lengths, both 4. The first line must wrap the name in two
        ' 4-character markers, so "#Yo#Name#Zo#" gives "Name". A missing line or one shorter than
        ' 8 characters throws and closes the program.
        Dim StartPos As Integer = "#Yo#".Length
        Dim EndPos As Integer = "#Zo#".Length

        FilePath &= "\" & MiRegFileName
        SR = Nothing

        Try
            ' Open file for reading.
            SR = New StreamReader(FilePath)

            ' Read Register name
            TextLine = SR.ReadLine()
            ' strip off the start characters
            TextLine = TextLine.Remove(0, StartPos)
            'find last position after removing start characters
            SearchIndex = TextLine.Length - EndPos
            ' strip off the end characters
            TextLine = TextLine.Remove(SearchIndex, EndPos)
            ' output the registered name
            lblRegistrant.Text = TextLine

        Catch EX As Exception
            ' Catch Exception
            frmToDo.MiExMsg(Err.Description, Err.Number, "frmToDo", "OpenRegFile")
            Dispose()
            End
        Finally
            ' Close File
            SR.Close()
        End Try

    End Sub

    Private Sub CheckExpiryDate()
        'Calculate the number of days before the license expires
        NumDaysRemaining = DateDiff("d", Today, #2/17/2026#)

        ' The expiry day itself gives 0 and counts as expired. This only warns; the program ends
        ' when OK is clicked.
        If NumDaysRemaining <= 0 Then
            lblExpiryDate.ForeColor = Color.Red
            lblDaysRemaining.ForeColor = Color.Red
            MsgBox("Access denied!", vbExclamation, "Dalvotia - TIMELOCK")
        End If

        ' output days remaining
        lblDaysRemaining.Text = lblDaysRemaining.Text & NumDaysRemaining
    End Sub

    Private Sub CheckReminder()
        If frmToDo.chkLogoClicked.Checked = True Then
            Show()
        Else
            ' is in non confidential mode 
            If frmToDo.lstToDo.BackColor = frmToDo.DefListColour Then
                Show()

            Else
                ' day number gone
                If NumDaysRemaining <= 10 Then
                    Show()
                Else
                    ' With more than 10 days left, this disposes the form without it ever being
                    ' shown.
                    btnOK.PerformClick()
                End If
            End If
        End If
    End Sub

    Private Sub CheckTimeLock()
        Dim CalTimeLock As Date

        ' Calculate time lock
        ' 405.25 days before the expiry date; a system date earlier than this
        ' means the clock has been set back
        CalTimeLock = DateAdd("d", -405.25, #2/17/2026#)

        ' The result is negative only when today is earlier than CalTimeLock.
        If DateDiff("d", CalTimeLock, Today) < 0 Then
            MsgBox("Access denied!", vbExclamation, "Dalvotia - TIMELOCK")
            MsgBox("Your system clock is incorrect!", vbExclamation, "Dalvotia")
            Dispose()
            End
        End If
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dispose()
        If NumDaysRemaining <= 0 Then
            End
        End If
    End Sub

End Class

' Saves and restores the four-card keno game between sessions. Board, bet and mark data go to a
' binary file in the user's application-data folder, and the running totals go to My.Settings.
' SaveKenoSettings writes the fields in a fixed order, and LoadKenoSettings must read them back in
' that same order. On form load, the sound device and controls are set up, saved state is
' restored, the board is reset, and the header worker is started.
Imports System.IO
Imports Microsoft.DirectX.DirectSound

Partial Public Class FourCard_Frm
    Inherits System.Windows.Forms.Form

    Private WithEvents CenterStatus_Label As System.Windows.Forms.Label


    Private Sub LoadKenoSettings()
        Try
            Dim i As Integer
            Dim j As Integer
            Dim mfile As String = Path.Combine(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData,
                                                 "FCKenoSettings.dat")

            ' If the file is missing or too short, an exception is thrown and silently swallowed.
            ' Any fields read before the failure keep their newly loaded values.
            Using mydata As New FileStream(mfile, FileMode.Open)
            Using myreader As New BinaryReader(mydata)
            For i = 0 To 3
                iAmountBetPerBoard(i) = myreader.ReadInt32
                iTotalSpotsPerCard(i) = myreader.ReadInt32
                For j = 0 To 79
                    bSpotsMarked(i, j) = myreader.ReadBoolean
                    iAmountMarked(i, j) = myreader.ReadInt32
                Next j
            Next i
            For j = 0 To 79
                iMarkedTotal(j) = myreader.ReadInt32
            Next j
            iActiveBoards = myreader.ReadInt32
            iActiveCard = myreader.ReadInt32
            bFastMode = myreader.ReadBoolean
            ' The speed is stored as a Double, and CLng converts it back by rounding to the
            ' nearest whole number.
            lGameSpeed = CLng(myreader.ReadDouble)
            bNewKenoGame = myreader.ReadBoolean
            End Using
            End Using
        Catch ex As Exception

        End Try
        ' This sits outside the Try, so the totals load from settings even when the file cannot be
        ' read.
        dTotalKenoDealt = My.Settings.FCTotalKenoDealt
        dTotalKenoWon = My.Settings.FCTotalKenoWon
        dTotalKenoLost = My.Settings.FCTotalKenoLost
    End Sub

    Private Sub SaveKenoSettings()
        Dim i As Integer
        Dim j As Integer
        Dim mfile As String = Path.Combine(My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData,
                                                 "FCKenoSettings.dat")

        ' FileMode.Create replaces any earlier file completely. Errors here are not caught and
        ' pass up to the caller.
        Using mydata As New FileStream(mfile, FileMode.Create)
        Using mywriter As New BinaryWriter(mydata)
        For i = 0 To 3
            mywriter.Write(iAmountBetPerBoard(i))
            mywriter.Write(iTotalSpotsPerCard(i))
            For j = 0 To 79
                mywriter.Write(bSpotsMarked(i, j))
                mywriter.Write(iAmountMarked(i, j))
            Next j
        Next i
        For j = 0 To 79
            mywriter.Write(iMarkedTotal(j))
        Next j
        mywriter.Write(iActiveBoards)
        mywriter.Write(iActiveCard)
        mywriter.Write(bFastMode)
        mywriter.Write(CDbl(lGameSpeed))
        mywriter.Write(bNewKenoGame)
        End Using
        End Using

        My.Settings.FCTotalKenoDealt = dTotalKenoDealt
        My.Settings.FCTotalKenoWon = dTotalKenoWon
        My.Settings.FCTotalKenoLost = dTotalKenoLost
        My.Settings.Save()
    End Sub

    Private Sub FourCard_Frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        mobjDevice = New Device
        ' This ties the DirectSound device to this form using Normal cooperation.
        mobjDevice.SetCooperativeLevel(Me, CooperativeLevel.Normal)

        PopulateSmallCardCoor()
        SetUpControls()
        ' Saved state is loaded after the controls exist and before InitiateValues runs.
        LoadKenoSettings()
        InitiateValues()

        DisableBoard()
        DisableLowerButtons()
        UpdateStats()
        ResetDisplays()
        ResetBoard()
        EnableLowerButtons()

        Credits_Label.Text = Format(dCredits / 4, "$###,###,###,###,###,##0.00")

        FCSeriesHeader.Visible = True

        FCHeaderThread.RunWorkerAsync()

    End Sub


End Class

' Runs the ball-selection window, where the user marks any of the 49 numbered ball buttons and
' turns that selection into the shared Bag array. Bag(0) holds the count and Bag(1) onward hold
' ball numbers, and Banko uses the same layout for banker balls. Applying and loading strip banker
' balls out of the bag, but saving does not. The apply, load and save handlers share the x, y and
' DosyaNo variables declared outside these methods, so each handler resets them before use. Menu
' items and function keys route into the same button handlers, and ResetAllBallCells clears the
' grid before cells are re-marked from the final bag.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmBalls
    Inherits System.Windows.Forms.Form

#Region "Control Arrays"
#End Region

    ''' <summary>
    ''' Builds the bag from the marked cells, removes banker balls, then shows only the surviving
    ''' balls as marked. F1 and the apply menu item also call this handler.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Tum bilya aralig turu ile 
        ' olusturulur (Torba)

        Bag(0) = 0&

        y = 0

        ' Scanning 1 to 49 in order leaves the bag sorted ascending, with Bag(0) kept equal to the
        ' number of entries written so far.
        For x = 1 To 49

            If CheckBallCellStatus((x)) Then
                y = y + 1
                Bag(0) = y
                Bag((y)) = x
            End If

        Next

        ' Every cell is cleared here, so if nothing was marked the grid ends up blank with Bag(0)
        ' = 0. Otherwise the loop at the end re-marks only what is left in the bag.
        ResetAllBallCells()
        Beep()

        If Bag(0) > 0 Then

            ' Banko toplar Torbaya konmaz
            If Banko(0) > 0 Then

                ' Marks each bagged ball that matches any banker with -1. Example: marked 3, 7 and
                ' 12 with banker 7 gives Bag = 3, 7, 12, which becomes 3, -1, 12.
                For x = 1 To Bag(0)
                    For y = 1 To Banko(0)
                        If Bag(x) = Banko(y) Then Bag(x) = -1
                    Next
                Next

                y = 0

                ' Compacts the bag in place by copying positive entries forward. This is safe
                ' because the write index y never passes the read index x. The example above
                ' becomes Bag(1) = 3, Bag(2) = 12, Bag(0) = 2.
                For x = 1 To Bag(0)
                    If Bag(x) > 0 Then
                        y = y + 1
                        Bag(y) = Bag(x)
                    End If
                Next

                Bag(0) = y

                ' Every marked ball was a banker, so the bag is empty and the grid stays cleared.
                If y = 0 Then Exit Sub

            End If

            For x = 1 To Bag(0)
                SetBallCell((Bag(x)))
            Next

        End If

    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Close()
    End Sub

    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        ' "Dosyadan okur, torbaya koyar"

        Beep()

        ' Loads the bag from a file of 2-byte records in the current directory, where record 1
        ' holds the count and records 2 onward hold ball numbers. Nothing happens unless the file
        ' exists.
        If Dir("SKORLOTO.DAT", FileAttribute.Normal) = "SKORLOTO.DAT" Then

            ' y is the number of 2-byte records. A file needs more than one record to hold at
            ' least the count and a ball.
            y = FileLen("SKORLOTO.DAT") / 2

            If y > 1 Then

                If MsgBox("Topları SKORLOTO.DAT dosyasından yüklemek istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, " SKORLOTO 2005 Kombinatör") = MsgBoxResult.Yes Then

                    DosyaNo = FreeFile()

                    ' Random mode with record length 2 matches the layout written by
                    ' Command4_Click.
                    FileOpen(DosyaNo, "SKORLOTO.DAT", OpenMode.Random, OpenAccess.Default, OpenShare.Default, 2)

                    ' Reads the stored count from record 1 into x.
                    FileGet(DosyaNo, x, 1)

                    ' The count plus its own record must fit in the file. Example: a 100-byte file
                    ' has 50 records, so counts up to 49 pass and a count of 50 or more is
                    ' reported as corrupt.
                    If y <= x Then

                        Beep()
                        MsgBox("'SKORLOTO.DAT' dosyası bozuk !", MsgBoxStyle.Exclamation, "! HATA !")

                        FileClose(DosyaNo)

                    Else

                        ' The grid is cleared only once the file has passed the count check. From
                        ' here, a count of zero or of 50 and over leaves an empty bag and a blank
                        ' grid.
                        ResetAllBallCells()

                        If x > 0 Then
                            Beep()

                            If x < 50 Then

                                Bag(0) = x

                                ' The loop bound is taken from Bag(0) once, before x is reused as
                                ' the loop index.
                                For x = 1 To Bag(0)

                                    ' Ball number i sits in record i + 1, because record 1 is the
                                    ' count. Reading into y overwrites the record total, which is
                                    ' no longer needed.
                                    FileGet(DosyaNo, y, x + 1)

                                    ' Loading stops at the first value outside 1 to 49 and keeps
                                    ' only the balls read before it. Example: stored balls 4, 60,
                                    ' 9 give Bag(0) = 1 with ball 4.
                                    If y < 1 Or y > 49 Then
                                        Bag(0) = x - 1
                                        Exit For
                                    End If

                                    Bag(x) = y

                                Next

                                ' Banko toplar Torbaya konmaz
                                If Banko(0) > 0 Then

                                    ' Uses the same banker removal and in-place compaction as
                                    ' Command1_Click, so loaded bankers never stay in the bag.
                                    For x = 1 To Bag(0)
                                        For y = 1 To Banko(0)
                                            If Bag(x) = Banko(y) Then Bag(x) = -1
                                        Next
                                    Next

                                    y = 0

                                    For x = 1 To Bag(0)
                                        If Bag(x) > 0 Then
                                            y = y + 1
                                            Bag(y) = Bag(x)
                                        End If
                                    Next

                                    Bag(0) = y

                                    ' All loaded balls were bankers. The file is closed before
                                    ' leaving because this early exit skips the close at the end.
                                    If y = 0 Then
                                        FileClose(DosyaNo)
                                        Exit Sub
                                    End If

                                End If

                                ' Re-checks the 1 to 49 range before marking, so SetBallCell only
                                ' receives valid ball numbers.
                                For x = 1 To Bag(0)
                                    If Bag(x) > 0 And Bag(x) < 50 Then SetBallCell((Bag(x)))
                                Next

                            Else
                                Bag(0) = 0&
                            End If

                        Else
                            Bag(0) = 0&
                        End If

                        FileClose(DosyaNo)

                    End If

                End If

            End If

        End If

    End Sub

    Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
        ' "Torbadakileri kaydeder"

        Beep()
        Beep()

        ' Saves the currently marked cells, not the stored bag. Bag is rebuilt from the grid
        ' first, and banker balls are not removed.
        If MsgBox("Topları SKORLOTO.DAT dosyasına kayıtlamak istiyormusunuz ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, " SKORLOTO 2005 Kombinatör") = MsgBoxResult.Yes Then

            y = 0&

            Bag(0) = 0&

            ' Same ascending scan as Command1_Click, leaving Bag(0) as the count and Bag(1..count)
            ' as ball numbers.
            For x = 1 To 49

                If CheckBallCellStatus((x)) Then
                    y = y + 1
                    Bag(0) = y
                    Bag((y)) = x
                End If

            Next

            DosyaNo = FreeFile()

            FileOpen(DosyaNo, "SKORLOTO.DAT", OpenMode.Random, OpenAccess.Default, OpenShare.Default, 2)

            ' Starting at index 0 writes the count into record 1, then each ball into the record
            ' after its index. Example: marked 5 and 9 are written as records 2, 5, 9.
            For x = 0 To Bag(0)

                y = Bag((x))

                FilePut(DosyaNo, y, x + 1)

            Next

            ' Pads with zeros through record 50, so a save with fewer than 49 balls always writes
            ' 50 records. A count below 50 then passes the load check.
            If Bag(0) < 49 Then


                For x = Bag(0) + 1 To 49

                    y = 0&

                    FilePut(DosyaNo, y, x + 1)

                Next

            End If

            FileClose(DosyaNo)

            Beep()
            MsgBox("Seçilen toplar SKORLOTO.DAT dosyasına kayıtlandı...", MsgBoxStyle.OkOnly, " SKORLOTO 2005 Kombinatör")

        End If

    End Sub

    ''' <summary>
    ''' Maps Escape and the function keys onto the same handlers as the buttons and menu items, so
    ''' keyboard and mouse follow identical paths.
    ''' </summary>
    Private Sub frmBalls_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        Dim KeyCode As Short = eventArgs.KeyCode
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        If KeyCode = System.Windows.Forms.Keys.Escape Then
            Close()

        ElseIf KeyCode = System.Windows.Forms.Keys.F1 Then
            ' UYGULA...

            Command1_Click(Command1, New System.EventArgs())

        ElseIf KeyCode = System.Windows.Forms.Keys.F2 Then
            ' Topları SKORLOTO.DAT dosyasından yükle

            Command3_Click(Command3, New System.EventArgs())

        ElseIf KeyCode = System.Windows.Forms.Keys.F3 Then
            ' İşaretli topları SKORLOTO.DAT dosyasına kayıtla

            Command4_Click(Command4, New System.EventArgs())

        ElseIf KeyCode = System.Windows.Forms.Keys.F4 Then
            ' Hepsini seç

            mnuHepsi_Click(mnuHepsi, New System.EventArgs())

        ElseIf KeyCode = System.Windows.Forms.Keys.F5 Then
            ' Hiçbirini seçme

            mnuHicbiri_Click(mnuHicbiri, New System.EventArgs())

        ElseIf KeyCode = System.Windows.Forms.Keys.F9 Then
            ' BANKO

            Beep()

            ' Banko(0) holds the banker count, so any value below 1 means there are no bankers.
            If Banko(0) < 1 Then

                MsgBox("Banko top yok !", MsgBoxStyle.OkOnly, "SKORLOTO 2005.NET")

            ElseIf Banko(0) = 1 Then

                MsgBox("Banko top = " & Banko(1), MsgBoxStyle.OkOnly, "SKORLOTO 2005.NET")

            Else


                ' Joins bankers 1 through Banko(0) with " , ". Example: bankers 4, 17 and 30 show
                ' as "4 , 17 , 30".
                Dim st As String = Banko(1)

                For x = 2 To Banko(0)
                    st = st & " , " & Banko(x)
                Next

                MsgBox("Banko toplar = " & st, MsgBoxStyle.OkOnly, "SKORLOTO 2005.NET")

            End If

        ElseIf KeyCode = System.Windows.Forms.Keys.F10 Then
            mnuFunctionKeys_Click(mnuFunctionKeys, New System.EventArgs())

        ElseIf KeyCode = System.Windows.Forms.Keys.F11 Then
            mnuNasil_Click(mnuNasil, New System.EventArgs())

        End If


    End Sub

    ''' <summary>
    ''' Shows the function-key list. It must be updated by hand whenever the key mapping in
    ''' frmBalls_KeyDown changes.
    ''' </summary>
    Public Sub mnuFunctionKeys_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFunctionKeys.Click

        Beep()
        MsgBox("Torba Menüsü FONKSİYON TUŞLARI : " & Chr(13) & Chr(13) _
                    & "F1=  Uygula (İşaretli topları torbaya koy)" & Chr(13) _
                            & "F2=  Topları 'SKORLOTO.DAT' dosyasından yükle" & Chr(13) _
                            & "F3=  İşaretli topları 'SKORLOTO.DAT' dosyasına kayıtla" & Chr(13) _
                            & "F4=  Hepsini seç" & Chr(13) _
                            & "F5=  Hiçbirini seçme" & Chr(13) & Chr(13) _
                            & "F9=  Banko topu/topları göster" & Chr(13) & Chr(13) _
                            & "F10= Yardım" & Chr(13) _
                            & "F11= 'Torba niçin ve nasıl kullanılır' açıklaması" & Chr(13) & Chr(13) _
                            & "ESC= Kapat" _
                            , MsgBoxStyle.OkOnly, " http://www.lotosoft.example/download/combinator.html")

    End Sub

    ''' <summary>
    ''' Marks all 49 cells but does not change Bag until the selection is applied or saved.
    ''' </summary>
    Public Sub mnuHepsi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHepsi.Click

        For x = 1 To 49
            SetBallCell(x)
        Next

    End Sub

    ''' <summary>
    ''' Clears every cell one by one. Like select-all, it leaves Bag unchanged.
    ''' </summary>
    Public Sub mnuHicbiri_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHicbiri.Click

        For x = 1 To 49
            ResetBallCell((x))
        Next

    End Sub

    Public Sub mnuKapat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuKapat.Click
        Close()
    End Sub

    ''' <summary>
    ''' The save menu item goes through the same confirmation and write path as the save button and
    ''' F3.
    ''' </summary>
    Public Sub mnuKayitla_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuKayitla.Click

        Command4_Click(Command4, New System.EventArgs())

    End Sub

    Public Sub mnuNasil_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuNasil.Click

        Beep()
        ' Explains the bag's purpose. 13983816 is the number of 6-ball combinations from 49 balls,
        ' and 1947792 is the number from 36 balls.
        MsgBox("'TORBA' kombinasyonlarda yer alacak topların içine konulduğu sanal bir torbadır; gerçekte, kullanılacak toplar kümesidir..." _
            & Chr(13) & Chr(13) _
            & "Tüm rastgele ve formüllü kolonlar torbada yer alan sayılardan oluşur..." _
            & Chr(13) & Chr(13) _
            & "Tüm toplar torbaya konursa, 13983816 olasılık ortaya çıkar. Banko top kullanmadan, çıkması beklenen 36 top torbaya konursa, 1947792 olasılık ortaya çıkar..." _
            & Chr(13) & Chr(13) _
            & "Bununla birlikte, torbaya konmayan (elenen) toplardan biri ve birkaçı 'Sayısal Loto' çekilişinde çıkarsa, tüm olasılıklar oynansa dahi, 6 tutturulamaz...", MsgBoxStyle.OkOnly, " SKORLOTO 2005 Kombinatör [ TORBA'NIN İŞLEVİ ]")

    End Sub

    Public Sub mnuUygula_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuUygula.Click

        Command1_Click(Command1, New System.EventArgs())

    End Sub

    Public Sub mnuYukle_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuYukle.Click

        Command3_Click(Command3, New System.EventArgs())

    End Sub

    ''' <summary>
    ''' Restores all 49 ball buttons to regular font weight, the default control background and Tag
    ''' "0". It is written out per button, so a change to the ball count or appearance needs a
    ''' matching line here.
    ''' </summary>
    Private Sub ResetAllBallCells()
        Me.cmdBall_1.Font = VB6.FontChangeBold(Me.cmdBall_1.Font, False) : Me.cmdBall_1.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_1.Tag = "0"
        Me.cmdBall_2.Font = VB6.FontChangeBold(Me.cmdBall_2.Font, False) : Me.cmdBall_2.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_2.Tag = "0"
        Me.cmdBall_3.Font = VB6.FontChangeBold(Me.cmdBall_3.Font, False) : Me.cmdBall_3.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_3.Tag = "0"
        Me.cmdBall_4.Font = VB6.FontChangeBold(Me.cmdBall_4.Font, False) : Me.cmdBall_4.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_4.Tag = "0"
        Me.cmdBall_5.Font = VB6.FontChangeBold(Me.cmdBall_5.Font, False) : Me.cmdBall_5.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_5.Tag = "0"
        Me.cmdBall_6.Font = VB6.FontChangeBold(Me.cmdBall_6.Font, False) : Me.cmdBall_6.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_6.Tag = "0"
        Me.cmdBall_7.Font = VB6.FontChangeBold(Me.cmdBall_7.Font, False) : Me.cmdBall_7.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_7.Tag = "0"
        Me.cmdBall_8.Font = VB6.FontChangeBold(Me.cmdBall_8.Font, False) : Me.cmdBall_8.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_8.Tag = "0"
        Me.cmdBall_9.Font = VB6.FontChangeBold(Me.cmdBall_9.Font, False) : Me.cmdBall_9.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_9.Tag = "0"
        Me.cmdBall_10.Font = VB6.FontChangeBold(Me.cmdBall_10.Font, False) : Me.cmdBall_10.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_10.Tag = "0"
        Me.cmdBall_11.Font = VB6.FontChangeBold(Me.cmdBall_11.Font, False) : Me.cmdBall_11.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_11.Tag = "0"
        Me.cmdBall_12.Font = VB6.FontChangeBold(Me.cmdBall_12.Font, False) : Me.cmdBall_12.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_12.Tag = "0"
        Me.cmdBall_13.Font = VB6.FontChangeBold(Me.cmdBall_13.Font, False) : Me.cmdBall_13.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_13.Tag = "0"
        Me.cmdBall_14.Font = VB6.FontChangeBold(Me.cmdBall_14.Font, False) : Me.cmdBall_14.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_14.Tag = "0"
        Me.cmdBall_15.Font = VB6.FontChangeBold(Me.cmdBall_15.Font, False) : Me.cmdBall_15.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_15.Tag = "0"
        Me.cmdBall_16.Font = VB6.FontChangeBold(Me.cmdBall_16.Font, False) : Me.cmdBall_16.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_16.Tag = "0"
        Me.cmdBall_17.Font = VB6.FontChangeBold(Me.cmdBall_17.Font, False) : Me.cmdBall_17.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_17.Tag = "0"
        Me.cmdBall_18.Font = VB6.FontChangeBold(Me.cmdBall_18.Font, False) : Me.cmdBall_18.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_18.Tag = "0"
        Me.cmdBall_19.Font = VB6.FontChangeBold(Me.cmdBall_19.Font, False) : Me.cmdBall_19.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_19.Tag = "0"
        Me.cmdBall_20.Font = VB6.FontChangeBold(Me.cmdBall_20.Font, False) : Me.cmdBall_20.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_20.Tag = "0"
        Me.cmdBall_21.Font = VB6.FontChangeBold(Me.cmdBall_21.Font, False) : Me.cmdBall_21.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_21.Tag = "0"
        Me.cmdBall_22.Font = VB6.FontChangeBold(Me.cmdBall_22.Font, False) : Me.cmdBall_22.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_22.Tag = "0"
        Me.cmdBall_23.Font = VB6.FontChangeBold(Me.cmdBall_23.Font, False) : Me.cmdBall_23.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_23.Tag = "0"
        Me.cmdBall_24.Font = VB6.FontChangeBold(Me.cmdBall_24.Font, False) : Me.cmdBall_24.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_24.Tag = "0"
        Me.cmdBall_25.Font = VB6.FontChangeBold(Me.cmdBall_25.Font, False) : Me.cmdBall_25.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_25.Tag = "0"
        Me.cmdBall_26.Font = VB6.FontChangeBold(Me.cmdBall_26.Font, False) : Me.cmdBall_26.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_26.Tag = "0"
        Me.cmdBall_27.Font = VB6.FontChangeBold(Me.cmdBall_27.Font, False) : Me.cmdBall_27.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_27.Tag = "0"
        Me.cmdBall_28.Font = VB6.FontChangeBold(Me.cmdBall_28.Font, False) : Me.cmdBall_28.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_28.Tag = "0"
        Me.cmdBall_29.Font = VB6.FontChangeBold(Me.cmdBall_29.Font, False) : Me.cmdBall_29.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_29.Tag = "0"
        Me.cmdBall_30.Font = VB6.FontChangeBold(Me.cmdBall_30.Font, False) : Me.cmdBall_30.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_30.Tag = "0"
        Me.cmdBall_31.Font = VB6.FontChangeBold(Me.cmdBall_31.Font, False) : Me.cmdBall_31.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_31.Tag = "0"
        Me.cmdBall_32.Font = VB6.FontChangeBold(Me.cmdBall_32.Font, False) : Me.cmdBall_32.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_32.Tag = "0"
        Me.cmdBall_33.Font = VB6.FontChangeBold(Me.cmdBall_33.Font, False) : Me.cmdBall_33.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_33.Tag = "0"
        Me.cmdBall_34.Font = VB6.FontChangeBold(Me.cmdBall_34.Font, False) : Me.cmdBall_34.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_34.Tag = "0"
        Me.cmdBall_35.Font = VB6.FontChangeBold(Me.cmdBall_35.Font, False) : Me.cmdBall_35.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_35.Tag = "0"
        Me.cmdBall_36.Font = VB6.FontChangeBold(Me.cmdBall_36.Font, False) : Me.cmdBall_36.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_36.Tag = "0"
        Me.cmdBall_37.Font = VB6.FontChangeBold(Me.cmdBall_37.Font, False) : Me.cmdBall_37.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_37.Tag = "0"
        Me.cmdBall_38.Font = VB6.FontChangeBold(Me.cmdBall_38.Font, False) : Me.cmdBall_38.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_38.Tag = "0"
        Me.cmdBall_39.Font = VB6.FontChangeBold(Me.cmdBall_39.Font, False) : Me.cmdBall_39.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_39.Tag = "0"
        Me.cmdBall_40.Font = VB6.FontChangeBold(Me.cmdBall_40.Font, False) : Me.cmdBall_40.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_40.Tag = "0"
        Me.cmdBall_41.Font = VB6.FontChangeBold(Me.cmdBall_41.Font, False) : Me.cmdBall_41.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_41.Tag = "0"
        Me.cmdBall_42.Font = VB6.FontChangeBold(Me.cmdBall_42.Font, False) : Me.cmdBall_42.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_42.Tag = "0"
        Me.cmdBall_43.Font = VB6.FontChangeBold(Me.cmdBall_43.Font, False) : Me.cmdBall_43.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_43.Tag = "0"
        Me.cmdBall_44.Font = VB6.FontChangeBold(Me.cmdBall_44.Font, False) : Me.cmdBall_44.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_44.Tag = "0"
        Me.cmdBall_45.Font = VB6.FontChangeBold(Me.cmdBall_45.Font, False) : Me.cmdBall_45.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_45.Tag = "0"
        Me.cmdBall_46.Font = VB6.FontChangeBold(Me.cmdBall_46.Font, False) : Me.cmdBall_46.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_46.Tag = "0"
        Me.cmdBall_47.Font = VB6.FontChangeBold(Me.cmdBall_47.Font, False) : Me.cmdBall_47.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_47.Tag = "0"
        Me.cmdBall_48.Font = VB6.FontChangeBold(Me.cmdBall_48.Font, False) : Me.cmdBall_48.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_48.Tag = "0"
        Me.cmdBall_49.Font = VB6.FontChangeBold(Me.cmdBall_49.Font, False) : Me.cmdBall_49.BackColor = System.Drawing.SystemColors.Control : Me.cmdBall_49.Tag = "0"
    End Sub
End Class

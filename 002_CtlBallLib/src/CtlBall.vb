' Shows an eight-position binary display in which each position i has an off control and an on
' control, only one visible at a time, while the acceso array records which positions are on.
' Clicking either control of a position plays a click sound, flips that position and moves NumByte
' by its weight 2^i. DaiByte redraws all positions from a number and does not touch NumByte.
' Loading resets everything to off and NumByte to zero.
Partial Public Class CtlBall
    ''' <summary>
    ''' Path handed to PlaySound by each click handler.
    ''' </summary>
    Private SoundFileName As String
    ''' <summary>
    ''' Index i is True while position i shows its on control; index 0 is the weight-1 position.
    ''' </summary>
    Public acceso(7) As Boolean
    ''' <summary>
    ''' Sum of the lit weights, from 0 to 255 while it agrees with acceso; only the load handler and
    ''' the click handlers change it.
    ''' </summary>
    Public NumByte As Short
    ''' <summary>
    ''' Working copy of the remaining number inside DaiByte's loop, left at the last value it held
    ''' there.
    ''' </summary>
    Public CompuNum As Short

#Region " Codice generato da Progettazione Windows Form "

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

    End Sub

#End Region

    ''' <summary>
    ''' Makes acceso, the visible controls and NumByte agree at zero before any click or DaiByte
    ''' call.
    ''' </summary>
    Protected Sub CtlBall_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Spento0.Visible = True
        Acceso0.Visible = False
        acceso(0) = False

        Spento1.Visible = True
        Acceso1.Visible = False
        acceso(1) = False

        Spento2.Visible = True
        Acceso2.Visible = False
        acceso(2) = False

        Spento3.Visible = True
        Acceso3.Visible = False
        acceso(3) = False

        Spento4.Visible = True
        Acceso4.Visible = False
        acceso(4) = False

        Spento5.Visible = True
        Acceso5.Visible = False
        acceso(5) = False

        Spento6.Visible = True
        Acceso6.Visible = False
        acceso(6) = False

        Spento7.Visible = True
        Acceso7.Visible = False
        acceso(7) = False
        NumByte = 0
    End Sub

    ''' <summary>
    ''' Displays num in binary by peeling off its lowest bit on each pass: an odd remainder lights
    ''' position bitIndex, then the remainder is halved. For num = 6, pass 0 sees 6 (even) and
    ''' leaves 3; pass 1 sees 3, lights position 1 and leaves 1; pass 2 sees 1, lights position 2
    ''' and leaves 0. Positions 1 and 2 (2 + 4) end up on.
    ''' </summary>
    Public Sub DaiByte(ByVal num As Short)
        Dim bitIndex As Integer = 0
        ' Clears the whole display first, so positions not set below stay off and a value outside
        ' the handled range leaves everything off.
        Acceso0.Visible = False
        Acceso1.Visible = False
        Acceso2.Visible = False
        Acceso3.Visible = False
        Acceso4.Visible = False
        Acceso5.Visible = False
        Acceso6.Visible = False
        Acceso7.Visible = False
        Spento0.Visible = True
        Spento1.Visible = True
        Spento2.Visible = True
        Spento3.Visible = True
        Spento4.Visible = True
        Spento5.Visible = True
        Spento6.Visible = True
        Spento7.Visible = True
        Array.Clear(acceso, 0, acceso.Length)

        ' Values above 255 are skipped, so at most eight passes run and bitIndex stays 0 to 7.
        ' Zero runs one pass and lights nothing. A negative value also lights nothing, because Mod
        ' gives 0 or -1 and the halved value is below 1.
        If num <= 255 Then
            Do
                CompuNum = num
                If CompuNum Mod 2 = 1 Then
                    Select Case bitIndex
                        Case 0
                            Spento0.Visible = False
                            Acceso0.Visible = True
                            acceso(0) = True
                        Case 1
                            Spento1.Visible = False
                            Acceso1.Visible = True
                            acceso(1) = True
                        Case 2
                            Spento2.Visible = False
                            Acceso2.Visible = True
                            acceso(2) = True
                        Case 3
                            Spento3.Visible = False
                            Acceso3.Visible = True
                            acceso(3) = True
                        Case 4
                            Spento4.Visible = False
                            Acceso4.Visible = True
                            acceso(4) = True
                        Case 5
                            Spento5.Visible = False
                            Acceso5.Visible = True
                            acceso(5) = True
                        Case 6
                            Spento6.Visible = False
                            Acceso6.Visible = True
                            acceso(6) = True
                        Case 7
                            Spento7.Visible = False
                            Acceso7.Visible = True
                            acceso(7) = True
                    End Select
                    ' Removing the odd bit makes the integer division that follows exact.
                    CompuNum -= 1
                End If
                ' The loop ends once the remainder drops below 1, after the highest set bit has
                ' been handled.
                num = CompuNum \ 2
                bitIndex += 1
            Loop While num >= 1
        End If
    End Sub

    ''' <summary>
    ''' Handles clicks on both controls of position 0, so clicking whichever one is visible toggles
    ''' the position; the other seven handlers repeat this with weights 2, 4, 8, 16, 32, 64 and 128.
    ''' </summary>
    Private Sub Acceso0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Spento0.Click, Acceso0.Click
        SoundFileName = ".\sounds\clic.wav"
        ' Without the async flag, PlaySound returns only after the sound ends, so the toggle below
        ' follows the click sound; the no-default flag keeps it silent if the file is missing.
        WinRes.PlaySound(SoundFileName, 0, WinRes.SND_NODEFAULT Or WinRes.SND_FILENAME)
        If acceso(0) = True Then
            Spento0.Visible = True
            Acceso0.Visible = False
            acceso(0) = False
            ' Adding or removing the position's weight keeps NumByte equal to the sum of the lit
            ' weights; for example, turning on positions 0 and 3 gives 1 + 8 = 9.
            NumByte -= 1
        Else
            Spento0.Visible = False
            Acceso0.Visible = True
            acceso(0) = True
            NumByte += 1
        End If
    End Sub

    Private Sub Acceso1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Spento1.Click, Acceso1.Click
        SoundFileName = ".\sounds\clic.wav"
        WinRes.PlaySound(SoundFileName, 0, WinRes.SND_NODEFAULT Or WinRes.SND_FILENAME)
        If acceso(1) = True Then
            Spento1.Visible = True
            Acceso1.Visible = False
            acceso(1) = False
            NumByte -= 2
        Else
            Spento1.Visible = False
            Acceso1.Visible = True
            acceso(1) = True
            NumByte += 2
        End If
    End Sub

    Private Sub Acceso2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Spento2.Click, Acceso2.Click
        SoundFileName = ".\sounds\clic.wav"
        WinRes.PlaySound(SoundFileName, 0, WinRes.SND_NODEFAULT Or WinRes.SND_FILENAME)
        If acceso(2) = True Then
            Spento2.Visible = True
            Acceso2.Visible = False
            acceso(2) = False
            NumByte -= 4
        Else
            Spento2.Visible = False
            Acceso2.Visible = True
            acceso(2) = True
            NumByte += 4
        End If
    End Sub

    Private Sub Acceso3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Spento3.Click, Acceso3.Click
        SoundFileName = ".\sounds\clic.wav"
        WinRes.PlaySound(SoundFileName, 0, WinRes.SND_NODEFAULT Or WinRes.SND_FILENAME)
        If acceso(3) = True Then
            Spento3.Visible = True
            Acceso3.Visible = False
            acceso(3) = False
            NumByte -= 8
        Else
            Spento3.Visible = False
            Acceso3.Visible = True
            acceso(3) = True
            NumByte += 8
        End If
    End Sub

    Private Sub Acceso4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Spento4.Click, Acceso4.Click
        SoundFileName = ".\sounds\clic.wav"
        WinRes.PlaySound(SoundFileName, 0, WinRes.SND_NODEFAULT Or WinRes.SND_FILENAME)
        If acceso(4) = True Then
            Spento4.Visible = True
            Acceso4.Visible = False
            acceso(4) = False
            NumByte -= 16
        Else
            Spento4.Visible = False
            Acceso4.Visible = True
            acceso(4) = True
            NumByte += 16
        End If
    End Sub

    Private Sub Acceso5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Spento5.Click, Acceso5.Click
        SoundFileName = ".\sounds\clic.wav"
        WinRes.PlaySound(SoundFileName, 0, WinRes.SND_NODEFAULT Or WinRes.SND_FILENAME)
        If acceso(5) = True Then
            Spento5.Visible = True
            Acceso5.Visible = False
            acceso(5) = False
            NumByte -= 32
        Else
            Spento5.Visible = False
            Acceso5.Visible = True
            acceso(5) = True
            NumByte += 32
        End If
    End Sub

    Private Sub Acceso6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Spento6.Click, Acceso6.Click
        SoundFileName = ".\sounds\clic.wav"
        WinRes.PlaySound(SoundFileName, 0, WinRes.SND_NODEFAULT Or WinRes.SND_FILENAME)
        If acceso(6) = True Then
            Spento6.Visible = True
            Acceso6.Visible = False
            acceso(6) = False
            NumByte -= 64
        Else
            Spento6.Visible = False
            Acceso6.Visible = True
            acceso(6) = True
            NumByte += 64
        End If
    End Sub

    ''' <summary>
    ''' Highest position: toggling it moves NumByte by 128, so all eight on gives 255.
    ''' </summary>
    Private Sub Acceso7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Spento7.Click, Acceso7.Click
        SoundFileName = ".\sounds\clic.wav"
        WinRes.PlaySound(SoundFileName, 0, WinRes.SND_NODEFAULT Or WinRes.SND_FILENAME)
        If acceso(7) = True Then
            Spento7.Visible = True
            Acceso7.Visible = False
            acceso(7) = False
            NumByte -= 128
        Else
            Spento7.Visible = False
            Acceso7.Visible = True
            acceso(7) = True
            NumByte += 128
        End If
    End Sub
End Class

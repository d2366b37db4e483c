' Picks a background colour and a font with its text colour through standard dialogs, then shows
' each colour two ways: as a "$" code in blue-green-red hex order and as an rgb() string. Buttons
' switch the hex boxes between that "$" order and "#" red-green-blue order through RGBtoBGR and
' BGRtoRGB, which accept only seven-character codes. A separate box converts web strings between
' rgb()/rgba() and "#" form. The window is moved by dragging a stripe, which the user32 calls hand
' to Windows as a caption drag.
Imports System.Drawing.Color
Imports System.Drawing


Public Class FormMain
    Declare Function ReleaseCapture Lib "user32" Alias "ReleaseCapture" () As Integer
    Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByRef lParam As Object) As Integer
    ''' <summary>
    ''' Windows message for a left press in the non-client area; paired with HTCAPTION it makes the
    ''' press count as one on the title bar.
    ''' </summary>
    Public Const WM_NCLBUTTONDOWN As Integer = &HA1
    Public Const HTCAPTION As Integer = 2

    ''' <summary>
    ''' The chosen colour fills both buttons, so BtnSelRegFont previews its font and text colour on
    ''' this background. Example: R=255, G=128, B=0 gives "$0080FF" and "rgb(255,128,0)".
    ''' </summary>
    Private Sub BtnSelColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSelColor.Click
        Using cDlg = New ColorDialog()
            With cDlg
                .FullOpen = True

                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    BtnSelColor.BackColor = .Color
                    BtnSelRegFont.BackColor = .Color
                    BtnSelColor.Text = "Preview"
                    TbHexCode.Text = "$" & GetHexAligned(.Color.B) & GetHexAligned(.Color.G) & GetHexAligned(.Color.R)
                    TBRGB.Text = "rgb(" & .Color.R & "," & .Color.G & "," & .Color.B & ")"
                End If

            End With

        End Using

    End Sub


    ''' <summary>
    ''' Pads to two digits so every code built from three bytes keeps seven characters, which the
    ''' converters require; 5 gives "05" and 255 gives "FF".
    ''' </summary>
    Private Function GetHexAligned(ByVal Value As Byte) As String

        If Value < 16 Then Return "0" & Hex(Value)
        Return Hex(Value)

    End Function

    Private Sub BtnSelRegFont_Click(sender As System.Object, e As System.EventArgs) Handles BtnSelRegFont.Click

        ' The font dialog and then the colour dialog run one after the other; cancelling the first
        ' still opens the second, and each changes only what was confirmed.
        Using sDialog As New FontDialog, cDlg As New ColorDialog

            With sDialog
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    BtnSelRegFont.Font = .Font
                    BtnSelRegFont.Text = .Font.Name
                End If

            End With

            With cDlg
                .FullOpen = True

                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    BtnSelRegFont.ForeColor = .Color
                    TbFontHexCode.Text = "$" & GetHexAligned(.Color.B) & GetHexAligned(.Color.G) & GetHexAligned(.Color.R)
                    TBFontRGB.Text = "rgb(" & .Color.R & "," & .Color.G & "," & .Color.B & ")"
                End If

            End With

        End Using

    End Sub

    ''' <summary>
    ''' Reads pairs from the right, so the prefix character is dropped whatever it is: "$0080FF"
    ''' gives R="FF", G="80", B="00" and "#FF8000". Any other length returns an empty string, which
    ''' the callers write into the box.
    ''' </summary>
    Private Function BGRtoRGB(ByVal BGR As String) As String

        If BGR.Length <> 7 Then Return ""
        Dim R As String = Strings.Right(BGR, 2)
        Dim G As String = Strings.Left(Strings.Right(BGR, 4), 2)
        Dim B As String = Strings.Left(Strings.Right(BGR, 6), 2)
        Return "#" & R & G & B

    End Function

    ''' <summary>
    ''' Mirror of BGRtoRGB: "#FF8000" gives "$0080FF", so the two calls undo each other.
    ''' </summary>
    Private Function RGBtoBGR(ByVal RGB As String) As String

        If RGB.Length <> 7 Then Return ""
        Dim B As String = Strings.Right(RGB, 2)
        Dim G As String = Strings.Left(Strings.Right(RGB, 4), 2)
        Dim R As String = Strings.Left(Strings.Right(RGB, 6), 2)

        Return "$" & B & G & R

    End Function


    ''' <summary>
    ''' The prefix check keeps a press from converting a code already in the wanted order, which
    ''' would swap red and blue again.
    ''' </summary>
    Private Sub BtnPräfixDollar_Click(sender As System.Object, e As System.EventArgs) Handles BtnPräfixDollar.Click

        If Strings.Left(TbHexCode.Text, 1) = "#" Then
            TbHexCode.Text = RGBtoBGR(TbHexCode.Text)
        End If

    End Sub

    Private Sub BtnPräfixHash_Click(sender As System.Object, e As System.EventArgs) Handles BtnPräfixHash.Click

        If Strings.Left(TbHexCode.Text, 1) = "$" Then
            TbHexCode.Text = BGRtoRGB(TbHexCode.Text)
        End If

    End Sub

    Private Sub BtnPräfixDollarFont_Click(sender As System.Object, e As System.EventArgs) Handles BtnPräfixDollarFont.Click

        If Strings.Left(TbFontHexCode.Text, 1) = "#" Then
            TbFontHexCode.Text = RGBtoBGR(TbFontHexCode.Text)
        End If

    End Sub

    Private Sub BtnPräfixHashFont_Click(sender As System.Object, e As System.EventArgs) Handles BtnPräfixHashFont.Click

        If Strings.Left(TbFontHexCode.Text, 1) = "$" Then
            TbFontHexCode.Text = BGRtoRGB(TbFontHexCode.Text)
        End If

    End Sub

    ''' <summary>
    ''' Selects the whole box on click so a code can be copied in one go.
    ''' </summary>
    Private Sub Tb_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TbHexCode.MouseClick, TbFontHexCode.MouseClick, TBRGB.MouseClick, TBFontRGB.MouseClick, TBWebHEXRGB.MouseClick
        Dim Tb As TextBox = DirectCast(sender, TextBox)
        Tb.SelectAll()
    End Sub

    Private Sub BtnConvWebOnly_Click(sender As System.Object, e As System.EventArgs) Handles BtnConvWebOnly.Click

        With TBWebHEXRGB
            ' "rgba(...)" also starts with "RGB", so the output of the "#" branch converts back to
            ' hex, with the fourth value ignored.
            If .Text.ToUpper.StartsWith("RGB") AndAlso .Text.Contains("(") AndAlso .Text.Contains(")") Then
                ' Mid is one-based while IndexOf is zero-based, hence the +2. For "rgb(255,128,0)"
                ' the "(" is at 3 and ")" at 13, giving start 5 and length 9, which yields
                ' "255,128,0".
                Dim vColors As String = Mid(.Text, .Text.IndexOf("(") + 2, .Text.IndexOf(")") - .Text.IndexOf("(") - 1)
                Dim vSplit() As String = vColors.Split(New Char() {","c})
                If vSplit.Length < 3 Then Exit Sub

                ' A part that is not a whole number from 0 to 255 cannot convert to Byte and
                ' raises an exception here.
                Dim R As Byte = CType(vSplit(0).Trim, Byte)
                Dim G As Byte = CType(vSplit(1).Trim, Byte)
                Dim B As Byte = CType(vSplit(2).Trim, Byte)
                .Text = "#" & GetHexAligned(R) & GetHexAligned(G) & GetHexAligned(B)
                BtnConvWebOnly.BackColor = Color.FromArgb(R, G, B)

            ' A "#" code is read from the right. Example: "#FF8000" gives R=255, G=128, B=0 and
            ' "rgba(255,128,0,1.0)".
            ElseIf .Text.StartsWith("#") AndAlso .Text.Length = 7 Then

                Dim B As Byte = Convert.ToByte(Strings.Right(.Text, 2), 16)
                Dim G As Byte = Convert.ToByte(Strings.Left(Strings.Right(.Text, 4), 2), 16)
                Dim R As Byte = Convert.ToByte(Strings.Left(Strings.Right(.Text, 6), 2), 16)

                .Text = "rgba(" & R & "," & G & "," & B & ",1.0)"
                BtnConvWebOnly.BackColor = Color.FromArgb(R, G, B)
                BtnConvWebOnly.Text = "Conversation Done"
            End If
        End With

    End Sub


    Private Sub TSStLblContactInc_Click(sender As System.Object, e As System.EventArgs) Handles TSStLblContactInc.Click
        System.Diagnostics.Process.Start("www.studio-contact.example")

    End Sub

    Private Sub TBWebHEXRGB_TextChanged(sender As System.Object, e As System.EventArgs) Handles TBWebHEXRGB.TextChanged

    End Sub

    ''' <summary>
    ''' Releasing the mouse capture and sending a caption press lets Windows run its own window drag
    ''' while the button stays down.
    ''' </summary>
    Private Sub stripe_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles stripe.MouseDown

        ReleaseCapture()
        SendMessage(Me.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)


    End Sub

    Private Sub stripe_Click(sender As System.Object, e As System.EventArgs)


        ReleaseCapture()
        SendMessage(Me.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)


    End Sub

    Private Sub Exitbtn_Click(sender As System.Object, e As System.EventArgs) Handles ExitBtn.Click
        ExitBtn.BringToFront()
        Close()

    End Sub

    Private Sub Label12_Click(sender As System.Object, e As System.EventArgs)

    End Sub
End Class

' A grid of forty clickable rectangle shapes, read as eight rows of five, works as a bit editor
' whose rows become two-digit hexadecimal byte values. Each click toggles one shape's BackStyle
' between 0 and 1. It then hands that row's five BackStyle values, leftmost first, to the row's
' Obrada_redak_N routine. That routine builds a five-digit binary string, converts it to uppercase
' hex padded to two digits, shows it as 0x.. in the row's label and stores the digits in podaci at
' index N-1. Each routine then calls rezultat, which rebuilds TextBox1 as a comma-separated list
' of all eight values. Button1, Button2 and Button3 clear, fill or invert all forty shapes and
' push every row through the same path, while Form1_Load calls rezultat once so the text box
' starts out as eight 0x00 entries.
Option Compare Text

Public Class Form1
    ''' <summary>
    ''' Holds the hex digits for each row, without the 0x prefix. Index 0 is the row of
    ''' RectangleShape1 to 5 and index 7 is the row of RectangleShape36 to 40. Only the Obrada_redak
    ''' routines and rezultat's padding write it, and rezultat reads it in index order, so index 0
    ''' comes first in TextBox1.
    ''' </summary>
    Dim podaci(8) As String
    ''' <summary>
    ''' First row: RectangleShape1 to 5 are bits 4 down to 0 of the first value, so RectangleShape1
    ''' alone gives 0x10 and RectangleShape5 alone gives 0x01. Every click handler follows the same
    ''' pattern: flip this one shape, then resend the whole row. The row's value is recomputed from
    ''' all five current states rather than adjusted by a single bit.
    ''' </summary>
    Private Sub RectangleShape1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape1.Click
        ' A value of 0 becomes 1 and any other value becomes 0. After the click this shape
        ' therefore holds 0 or 1, the only digits the base-2 conversion in the row routine
        ' accepts.
        If RectangleShape1.BackStyle = 0 Then
            RectangleShape1.BackStyle = 1
        Else
            RectangleShape1.BackStyle = 0
        End If
        ' Arguments go most significant first to match the a_4..a_0 parameter order; reordering
        ' them here would mirror the row's bits in the result.
        Obrada_redak_1(RectangleShape1.BackStyle, RectangleShape2.BackStyle, RectangleShape3.BackStyle, RectangleShape4.BackStyle, RectangleShape5.BackStyle)
    End Sub
    Private Sub RectangleShape2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape2.Click
        If RectangleShape2.BackStyle = 0 Then
            RectangleShape2.BackStyle = 1
        Else
            RectangleShape2.BackStyle = 0
        End If
        Obrada_redak_1(RectangleShape1.BackStyle, RectangleShape2.BackStyle, RectangleShape3.BackStyle, RectangleShape4.BackStyle, RectangleShape5.BackStyle)
    End Sub
    Private Sub RectangleShape3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape3.Click
        If RectangleShape3.BackStyle = 0 Then
            RectangleShape3.BackStyle = 1
        Else
            RectangleShape3.BackStyle = 0
        End If
        Obrada_redak_1(RectangleShape1.BackStyle, RectangleShape2.BackStyle, RectangleShape3.BackStyle, RectangleShape4.BackStyle, RectangleShape5.BackStyle)
    End Sub
    Private Sub RectangleShape4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape4.Click
        If RectangleShape4.BackStyle = 0 Then
            RectangleShape4.BackStyle = 1
        Else
            RectangleShape4.BackStyle = 0
        End If
        Obrada_redak_1(RectangleShape1.BackStyle, RectangleShape2.BackStyle, RectangleShape3.BackStyle, RectangleShape4.BackStyle, RectangleShape5.BackStyle)
    End Sub
    Private Sub RectangleShape5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape5.Click
        If RectangleShape5.BackStyle = 0 Then
            RectangleShape5.BackStyle = 1
        Else
            RectangleShape5.BackStyle = 0
        End If
        Obrada_redak_1(RectangleShape1.BackStyle, RectangleShape2.BackStyle, RectangleShape3.BackStyle, RectangleShape4.BackStyle, RectangleShape5.BackStyle)
    End Sub

    ''' <summary>
    ''' Second row: RectangleShape6 to 10 feed Obrada_redak_2, which writes Label2 and podaci(1).
    ''' RectangleShape6 is the high bit, worth 16.
    ''' </summary>
    Private Sub RectangleShape6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape6.Click
        If RectangleShape6.BackStyle = 0 Then
            RectangleShape6.BackStyle = 1
        Else
            RectangleShape6.BackStyle = 0
        End If
        Obrada_redak_2(RectangleShape6.BackStyle, RectangleShape7.BackStyle, RectangleShape8.BackStyle, RectangleShape9.BackStyle, RectangleShape10.BackStyle)
    End Sub
    Private Sub RectangleShape7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape7.Click
        If RectangleShape7.BackStyle = 0 Then
            RectangleShape7.BackStyle = 1
        Else
            RectangleShape7.BackStyle = 0
        End If
        Obrada_redak_2(RectangleShape6.BackStyle, RectangleShape7.BackStyle, RectangleShape8.BackStyle, RectangleShape9.BackStyle, RectangleShape10.BackStyle)
    End Sub
    Private Sub RectangleShape8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape8.Click
        If RectangleShape8.BackStyle = 0 Then
            RectangleShape8.BackStyle = 1
        Else
            RectangleShape8.BackStyle = 0
        End If
        Obrada_redak_2(RectangleShape6.BackStyle, RectangleShape7.BackStyle, RectangleShape8.BackStyle, RectangleShape9.BackStyle, RectangleShape10.BackStyle)
    End Sub
    Private Sub RectangleShape9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape9.Click
        If RectangleShape9.BackStyle = 0 Then
            RectangleShape9.BackStyle = 1
        Else
            RectangleShape9.BackStyle = 0
        End If
        Obrada_redak_2(RectangleShape6.BackStyle, RectangleShape7.BackStyle, RectangleShape8.BackStyle, RectangleShape9.BackStyle, RectangleShape10.BackStyle)
    End Sub
    Private Sub RectangleShape10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape10.Click
        If RectangleShape10.BackStyle = 0 Then
            RectangleShape10.BackStyle = 1
        Else
            RectangleShape10.BackStyle = 0
        End If
        Obrada_redak_2(RectangleShape6.BackStyle, RectangleShape7.BackStyle, RectangleShape8.BackStyle, RectangleShape9.BackStyle, RectangleShape10.BackStyle)
    End Sub

    ''' <summary>
    ''' Third row: RectangleShape11 to 15 feed Obrada_redak_3, which writes Label3 and podaci(2).
    ''' </summary>
    Private Sub RectangleShape11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape11.Click
        If RectangleShape11.BackStyle = 0 Then
            RectangleShape11.BackStyle = 1
        Else
            RectangleShape11.BackStyle = 0
        End If
        Obrada_redak_3(RectangleShape11.BackStyle, RectangleShape12.BackStyle, RectangleShape13.BackStyle, RectangleShape14.BackStyle, RectangleShape15.BackStyle)
    End Sub
    Private Sub RectangleShape12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape12.Click
        If RectangleShape12.BackStyle = 0 Then
            RectangleShape12.BackStyle = 1
        Else
            RectangleShape12.BackStyle = 0
        End If
        Obrada_redak_3(RectangleShape11.BackStyle, RectangleShape12.BackStyle, RectangleShape13.BackStyle, RectangleShape14.BackStyle, RectangleShape15.BackStyle)
    End Sub
    Private Sub RectangleShape13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape13.Click
        If RectangleShape13.BackStyle = 0 Then
            RectangleShape13.BackStyle = 1
        Else
            RectangleShape13.BackStyle = 0
        End If
        Obrada_redak_3(RectangleShape11.BackStyle, RectangleShape12.BackStyle, RectangleShape13.BackStyle, RectangleShape14.BackStyle, RectangleShape15.BackStyle)
    End Sub
    Private Sub RectangleShape14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape14.Click
        If RectangleShape14.BackStyle = 0 Then
            RectangleShape14.BackStyle = 1
        Else
            RectangleShape14.BackStyle = 0
        End If
        Obrada_redak_3(RectangleShape11.BackStyle, RectangleShape12.BackStyle, RectangleShape13.BackStyle, RectangleShape14.BackStyle, RectangleShape15.BackStyle)
    End Sub
    Private Sub RectangleShape15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape15.Click
        If RectangleShape15.BackStyle = 0 Then
            RectangleShape15.BackStyle = 1
        Else
            RectangleShape15.BackStyle = 0
        End If
        Obrada_redak_3(RectangleShape11.BackStyle, RectangleShape12.BackStyle, RectangleShape13.BackStyle, RectangleShape14.BackStyle, RectangleShape15.BackStyle)
    End Sub

    ''' <summary>
    ''' Fourth row: RectangleShape16 to 20 feed Obrada_redak_4, which writes Label4 and podaci(3).
    ''' Clicking the same shape twice restores both the shape and the row's previous value.
    ''' </summary>
    Private Sub RectangleShape16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape16.Click
        If RectangleShape16.BackStyle = 0 Then
            RectangleShape16.BackStyle = 1
        Else
            RectangleShape16.BackStyle = 0
        End If
        Obrada_redak_4(RectangleShape16.BackStyle, RectangleShape17.BackStyle, RectangleShape18.BackStyle, RectangleShape19.BackStyle, RectangleShape20.BackStyle)
    End Sub
    Private Sub RectangleShape17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape17.Click
        If RectangleShape17.BackStyle = 0 Then
            RectangleShape17.BackStyle = 1
        Else
            RectangleShape17.BackStyle = 0
        End If
        Obrada_redak_4(RectangleShape16.BackStyle, RectangleShape17.BackStyle, RectangleShape18.BackStyle, RectangleShape19.BackStyle, RectangleShape20.BackStyle)
    End Sub
    Private Sub RectangleShape18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape18.Click
        If RectangleShape18.BackStyle = 0 Then
            RectangleShape18.BackStyle = 1
        Else
            RectangleShape18.BackStyle = 0
        End If
        Obrada_redak_4(RectangleShape16.BackStyle, RectangleShape17.BackStyle, RectangleShape18.BackStyle, RectangleShape19.BackStyle, RectangleShape20.BackStyle)
    End Sub
    Private Sub RectangleShape19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape19.Click
        If RectangleShape19.BackStyle = 0 Then
            RectangleShape19.BackStyle = 1
        Else
            RectangleShape19.BackStyle = 0
        End If
        Obrada_redak_4(RectangleShape16.BackStyle, RectangleShape17.BackStyle, RectangleShape18.BackStyle, RectangleShape19.BackStyle, RectangleShape20.BackStyle)
    End Sub
    Private Sub RectangleShape20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape20.Click
        If RectangleShape20.BackStyle = 0 Then
            RectangleShape20.BackStyle = 1
        Else
            RectangleShape20.BackStyle = 0
        End If
        Obrada_redak_4(RectangleShape16.BackStyle, RectangleShape17.BackStyle, RectangleShape18.BackStyle, RectangleShape19.BackStyle, RectangleShape20.BackStyle)
    End Sub

    ''' <summary>
    ''' Fifth row: RectangleShape21 to 25 feed Obrada_redak_5, which writes Label5 and podaci(4).
    ''' </summary>
    Private Sub RectangleShape21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape21.Click
        If RectangleShape21.BackStyle = 0 Then
            RectangleShape21.BackStyle = 1
        Else
            RectangleShape21.BackStyle = 0
        End If
        Obrada_redak_5(RectangleShape21.BackStyle, RectangleShape22.BackStyle, RectangleShape23.BackStyle, RectangleShape24.BackStyle, RectangleShape25.BackStyle)
    End Sub
    Private Sub RectangleShape22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape22.Click
        If RectangleShape22.BackStyle = 0 Then
            RectangleShape22.BackStyle = 1
        Else
            RectangleShape22.BackStyle = 0
        End If
        Obrada_redak_5(RectangleShape21.BackStyle, RectangleShape22.BackStyle, RectangleShape23.BackStyle, RectangleShape24.BackStyle, RectangleShape25.BackStyle)
    End Sub
    Private Sub RectangleShape23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape23.Click
        If RectangleShape23.BackStyle = 0 Then
            RectangleShape23.BackStyle = 1
        Else
            RectangleShape23.BackStyle = 0
        End If
        Obrada_redak_5(RectangleShape21.BackStyle, RectangleShape22.BackStyle, RectangleShape23.BackStyle, RectangleShape24.BackStyle, RectangleShape25.BackStyle)
    End Sub
    Private Sub RectangleShape24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape24.Click
        If RectangleShape24.BackStyle = 0 Then
            RectangleShape24.BackStyle = 1
        Else
            RectangleShape24.BackStyle = 0
        End If
        Obrada_redak_5(RectangleShape21.BackStyle, RectangleShape22.BackStyle, RectangleShape23.BackStyle, RectangleShape24.BackStyle, RectangleShape25.BackStyle)
    End Sub
    Private Sub RectangleShape25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape25.Click
        If RectangleShape25.BackStyle = 0 Then
            RectangleShape25.BackStyle = 1
        Else
            RectangleShape25.BackStyle = 0
        End If
        Obrada_redak_5(RectangleShape21.BackStyle, RectangleShape22.BackStyle, RectangleShape23.BackStyle, RectangleShape24.BackStyle, RectangleShape25.BackStyle)
    End Sub

    ''' <summary>
    ''' Sixth row: RectangleShape26 to 30 feed Obrada_redak_6, which writes Label6 and podaci(5).
    ''' </summary>
    Private Sub RectangleShape26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape26.Click
        If RectangleShape26.BackStyle = 0 Then
            RectangleShape26.BackStyle = 1
        Else
            RectangleShape26.BackStyle = 0
        End If
        Obrada_redak_6(RectangleShape26.BackStyle, RectangleShape27.BackStyle, RectangleShape28.BackStyle, RectangleShape29.BackStyle, RectangleShape30.BackStyle)
    End Sub
    Private Sub RectangleShape27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape27.Click
        If RectangleShape27.BackStyle = 0 Then
            RectangleShape27.BackStyle = 1
        Else
            RectangleShape27.BackStyle = 0
        End If
        Obrada_redak_6(RectangleShape26.BackStyle, RectangleShape27.BackStyle, RectangleShape28.BackStyle, RectangleShape29.BackStyle, RectangleShape30.BackStyle)
    End Sub
    Private Sub RectangleShape28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape28.Click
        If RectangleShape28.BackStyle = 0 Then
            RectangleShape28.BackStyle = 1
        Else
            RectangleShape28.BackStyle = 0
        End If
        Obrada_redak_6(RectangleShape26.BackStyle, RectangleShape27.BackStyle, RectangleShape28.BackStyle, RectangleShape29.BackStyle, RectangleShape30.BackStyle)
    End Sub
    Private Sub RectangleShape29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape29.Click
        If RectangleShape29.BackStyle = 0 Then
            RectangleShape29.BackStyle = 1
        Else
            RectangleShape29.BackStyle = 0
        End If
        Obrada_redak_6(RectangleShape26.BackStyle, RectangleShape27.BackStyle, RectangleShape28.BackStyle, RectangleShape29.BackStyle, RectangleShape30.BackStyle)
    End Sub
    Private Sub RectangleShape30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape30.Click
        If RectangleShape30.BackStyle = 0 Then
            RectangleShape30.BackStyle = 1
        Else
            RectangleShape30.BackStyle = 0
        End If
        Obrada_redak_6(RectangleShape26.BackStyle, RectangleShape27.BackStyle, RectangleShape28.BackStyle, RectangleShape29.BackStyle, RectangleShape30.BackStyle)
    End Sub

    ''' <summary>
    ''' Seventh row: RectangleShape31 to 35 feed Obrada_redak_7, which writes Label7 and podaci(6).
    ''' </summary>
    Private Sub RectangleShape31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape31.Click
        If RectangleShape31.BackStyle = 0 Then
            RectangleShape31.BackStyle = 1
        Else
            RectangleShape31.BackStyle = 0
        End If
        Obrada_redak_7(RectangleShape31.BackStyle, RectangleShape32.BackStyle, RectangleShape33.BackStyle, RectangleShape34.BackStyle, RectangleShape35.BackStyle)
    End Sub
    Private Sub RectangleShape32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape32.Click
        If RectangleShape32.BackStyle = 0 Then
            RectangleShape32.BackStyle = 1
        Else
            RectangleShape32.BackStyle = 0
        End If
        Obrada_redak_7(RectangleShape31.BackStyle, RectangleShape32.BackStyle, RectangleShape33.BackStyle, RectangleShape34.BackStyle, RectangleShape35.BackStyle)
    End Sub
    Private Sub RectangleShape33_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape33.Click
        If RectangleShape33.BackStyle = 0 Then
            RectangleShape33.BackStyle = 1
        Else
            RectangleShape33.BackStyle = 0
        End If
        Obrada_redak_7(RectangleShape31.BackStyle, RectangleShape32.BackStyle, RectangleShape33.BackStyle, RectangleShape34.BackStyle, RectangleShape35.BackStyle)
    End Sub
    Private Sub RectangleShape34_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape34.Click
        If RectangleShape34.BackStyle = 0 Then
            RectangleShape34.BackStyle = 1
        Else
            RectangleShape34.BackStyle = 0
        End If
        Obrada_redak_7(RectangleShape31.BackStyle, RectangleShape32.BackStyle, RectangleShape33.BackStyle, RectangleShape34.BackStyle, RectangleShape35.BackStyle)
    End Sub
    Private Sub RectangleShape35_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape35.Click
        If RectangleShape35.BackStyle = 0 Then
            RectangleShape35.BackStyle = 1
        Else
            RectangleShape35.BackStyle = 0
        End If
        Obrada_redak_7(RectangleShape31.BackStyle, RectangleShape32.BackStyle, RectangleShape33.BackStyle, RectangleShape34.BackStyle, RectangleShape35.BackStyle)
    End Sub

    ''' <summary>
    ''' Eighth row: RectangleShape36 to 40 feed Obrada_redak_8, which writes Label8 and podaci(7).
    ''' This row's value is the last entry in TextBox1.
    ''' </summary>
    Private Sub RectangleShape36_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape36.Click
        If RectangleShape36.BackStyle = 0 Then
            RectangleShape36.BackStyle = 1
        Else
            RectangleShape36.BackStyle = 0
        End If
        Obrada_redak_8(RectangleShape36.BackStyle, RectangleShape37.BackStyle, RectangleShape38.BackStyle, RectangleShape39.BackStyle, RectangleShape40.BackStyle)
    End Sub
    Private Sub RectangleShape37_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape37.Click
        If RectangleShape37.BackStyle = 0 Then
            RectangleShape37.BackStyle = 1
        Else
            RectangleShape37.BackStyle = 0
        End If
        Obrada_redak_8(RectangleShape36.BackStyle, RectangleShape37.BackStyle, RectangleShape38.BackStyle, RectangleShape39.BackStyle, RectangleShape40.BackStyle)
    End Sub
    Private Sub RectangleShape38_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape38.Click
        If RectangleShape38.BackStyle = 0 Then
            RectangleShape38.BackStyle = 1
        Else
            RectangleShape38.BackStyle = 0
        End If
        Obrada_redak_8(RectangleShape36.BackStyle, RectangleShape37.BackStyle, RectangleShape38.BackStyle, RectangleShape39.BackStyle, RectangleShape40.BackStyle)
    End Sub
    Private Sub RectangleShape39_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape39.Click
        If RectangleShape39.BackStyle = 0 Then
            RectangleShape39.BackStyle = 1
        Else
            RectangleShape39.BackStyle = 0
        End If
        Obrada_redak_8(RectangleShape36.BackStyle, RectangleShape37.BackStyle, RectangleShape38.BackStyle, RectangleShape39.BackStyle, RectangleShape40.BackStyle)
    End Sub
    Private Sub RectangleShape40_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RectangleShape40.Click
        If RectangleShape40.BackStyle = 0 Then
            RectangleShape40.BackStyle = 1
        Else
            RectangleShape40.BackStyle = 0
        End If
        Obrada_redak_8(RectangleShape36.BackStyle, RectangleShape37.BackStyle, RectangleShape38.BackStyle, RectangleShape39.BackStyle, RectangleShape40.BackStyle)
    End Sub

    ''' <summary>
    ''' Converts the first row's five 0/1 states into one two-digit hex string, shows it in Label1
    ''' and stores it in podaci(0). Callers must pass only 0 or 1 in each argument, with a_4 as the
    ''' most significant bit.
    ''' </summary>
    Private Sub Obrada_redak_1(ByVal a_4 As Integer, ByVal a_3 As Integer, ByVal a_2 As Integer, ByVal a_1 As Integer, ByVal a_0 As Integer)
        Dim binary As Integer
        Dim hex As String
        ' The & operator joins the five values as text, so 0,1,0,0,1 gives "01001". Assigning that
        ' text to an Integer, which the language permits only with Option Strict off, parses it as
        ' the decimal number 1001 and drops the leading zero.
        binary = a_4 & a_3 & a_2 & a_1 & a_0
        ' CStr(1001) gives "1001", which base 2 reads as 9, and ToString("X") formats it as "9";
        ' dropped leading zeros never change a binary value. Any digit other than 0 or 1 makes
        ' Convert.ToByte throw a FormatException. The largest valid input, 11111, is 31, which
        ' fits in a Byte.
        hex = Convert.ToByte(CStr(binary), 2).ToString("X")
        ' Values 0 to 15 produce one hex digit and get a leading zero, so "9" becomes "09" and the
        ' all-zero row's "0" becomes "00". Values 16 to 31 already have two digits, for example 31
        ' gives "1F".
        If hex.Count < 2 Then
            hex = "0" & hex
        End If
        Label1.Text = "0x" & hex
        ' Only the digits are stored, because rezultat adds the 0x prefix itself when it builds
        ' the list.
        podaci(0) = hex
        ' Called after every row change, so TextBox1 reflects the latest value of all eight rows.
        rezultat()
    End Sub
    ''' <summary>
    ''' Same steps as Obrada_redak_1, applied to the second row; only the label (Label2) and the
    ''' slot (podaci(1)) differ. A change to the conversion has to be made in all eight copies to
    ''' keep the rows consistent.
    ''' </summary>
    Private Sub Obrada_redak_2(ByVal a_4 As Integer, ByVal a_3 As Integer, ByVal a_2 As Integer, ByVal a_1 As Integer, ByVal a_0 As Integer)
        Dim binary As Integer
        Dim hex As String
        binary = a_4 & a_3 & a_2 & a_1 & a_0
        hex = Convert.ToByte(CStr(binary), 2).ToString("X")
        If hex.Count < 2 Then
            hex = "0" & hex
        End If
        Label2.Text = "0x" & hex
        podaci(1) = hex
        rezultat()
    End Sub
    ''' <summary>
    ''' Third-row copy, writing Label3 and podaci(2). With RectangleShape11 and RectangleShape15
    ''' filled, the digits are "10001", which reads as binary 17 and is shown as 0x11.
    ''' </summary>
    Private Sub Obrada_redak_3(ByVal a_4 As Integer, ByVal a_3 As Integer, ByVal a_2 As Integer, ByVal a_1 As Integer, ByVal a_0 As Integer)
        Dim binary As Integer
        Dim hex As String
        binary = a_4 & a_3 & a_2 & a_1 & a_0
        hex = Convert.ToByte(CStr(binary), 2).ToString("X")
        If hex.Count < 2 Then
            hex = "0" & hex
        End If
        Label3.Text = "0x" & hex
        podaci(2) = hex
        rezultat()
    End Sub
    ''' <summary>
    ''' Fourth-row copy, writing Label4 and podaci(3). With RectangleShape16 and RectangleShape17
    ''' filled, "11000" becomes the Integer 11000, reads as binary 24, and is shown as 0x18.
    ''' </summary>
    Private Sub Obrada_redak_4(ByVal a_4 As Integer, ByVal a_3 As Integer, ByVal a_2 As Integer, ByVal a_1 As Integer, ByVal a_0 As Integer)
        Dim binary As Integer
        Dim hex As String
        binary = a_4 & a_3 & a_2 & a_1 & a_0
        hex = Convert.ToByte(CStr(binary), 2).ToString("X")
        If hex.Count < 2 Then
            hex = "0" & hex
        End If
        Label4.Text = "0x" & hex
        podaci(3) = hex
        rezultat()
    End Sub
    ''' <summary>
    ''' Fifth-row copy, writing Label5 and podaci(4). The digits "01100" become the Integer 1100,
    ''' which is 12 in binary and formats as "C". The pad turns this into "0C", so the label shows
    ''' 0x0C.
    ''' </summary>
    Private Sub Obrada_redak_5(ByVal a_4 As Integer, ByVal a_3 As Integer, ByVal a_2 As Integer, ByVal a_1 As Integer, ByVal a_0 As Integer)
        Dim binary As Integer
        Dim hex As String
        binary = a_4 & a_3 & a_2 & a_1 & a_0
        hex = Convert.ToByte(CStr(binary), 2).ToString("X")
        If hex.Count < 2 Then
            hex = "0" & hex
        End If
        Label5.Text = "0x" & hex
        podaci(4) = hex
        rezultat()
    End Sub
    ''' <summary>
    ''' Sixth-row copy, writing Label6 and podaci(5). An empty row gives "00000", which becomes the
    ''' Integer 0 and the text "0". That parses to 0 and formats as "0", and the pad makes it "00".
    ''' </summary>
    Private Sub Obrada_redak_6(ByVal a_4 As Integer, ByVal a_3 As Integer, ByVal a_2 As Integer, ByVal a_1 As Integer, ByVal a_0 As Integer)
        Dim binary As Integer
        Dim hex As String
        binary = a_4 & a_3 & a_2 & a_1 & a_0
        hex = Convert.ToByte(CStr(binary), 2).ToString("X")
        If hex.Count < 2 Then
            hex = "0" & hex
        End If
        Label6.Text = "0x" & hex
        podaci(5) = hex
        rezultat()
    End Sub
    ''' <summary>
    ''' Seventh-row copy, writing Label7 and podaci(6). The digits "00111" become 111, which is 7 in
    ''' binary, so the label shows 0x07.
    ''' </summary>
    Private Sub Obrada_redak_7(ByVal a_4 As Integer, ByVal a_3 As Integer, ByVal a_2 As Integer, ByVal a_1 As Integer, ByVal a_0 As Integer)
        Dim binary As Integer
        Dim hex As String
        binary = a_4 & a_3 & a_2 & a_1 & a_0
        hex = Convert.ToByte(CStr(binary), 2).ToString("X")
        If hex.Count < 2 Then
            hex = "0" & hex
        End If
        Label7.Text = "0x" & hex
        podaci(6) = hex
        rezultat()
    End Sub
    ''' <summary>
    ''' Eighth-row copy, writing Label8 and podaci(7). A full row "11111" is 31, which formats as
    ''' "1F" and needs no padding.
    ''' </summary>
    Private Sub Obrada_redak_8(ByVal a_4 As Integer, ByVal a_3 As Integer, ByVal a_2 As Integer, ByVal a_1 As Integer, ByVal a_0 As Integer)
        Dim binary As Integer
        Dim hex As String
        binary = a_4 & a_3 & a_2 & a_1 & a_0
        hex = Convert.ToByte(CStr(binary), 2).ToString("X")
        ' Five bits never exceed 1F, so after this pad the string is always exactly two
        ' characters.
        If hex.Count < 2 Then
            hex = "0" & hex
        End If
        Label8.Text = "0x" & hex
        podaci(7) = hex
        rezultat()
    End Sub
    ''' <summary>
    ''' Rebuilds TextBox1 by appending the eight stored values in row order. Each one is written as
    ''' 0x plus two digits, separated by ", ", with no separator after the last. With only
    ''' RectangleShape1 and RectangleShape40 filled, the text is 0x10, 0x00, 0x00, 0x00, 0x00, 0x00,
    ''' 0x00, 0x01.
    ''' </summary>
    Private Sub rezultat()
        ' Cleared first because the loop only appends; without this, each call would add another
        ' eight entries after the old ones.
        TextBox1.Text = ""
        For i = 0 To 7
            ' Rows never processed still hold Nothing, which VB's string = treats as equal to "".
            ' Those entries are stored as "00" here, which is why the call from Form1_Load shows
            ' eight 0x00 entries.
            If podaci(i) = "" Then
                podaci(i) = "00"
            End If
            ' Entries written by the Obrada_redak routines are already two characters long, so for
            ' them this pad leaves the value unchanged.
            If podaci(i).Count < 2 Then
                podaci(i) = "0" & podaci(i)
            End If
            ' Index 7 is the last row, so it alone is written without the trailing ", ".
            If i = 7 Then
                TextBox1.Text += "0x" & podaci(i)
            Else
                TextBox1.Text += "0x" & podaci(i) & ", "
            End If

        Next
    End Sub

    ''' <summary>
    ''' Fills TextBox1 with eight 0x00 entries before any click. The row labels are not set here,
    ''' only the text box.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rezultat()
    End Sub

    ''' <summary>
    ''' Clears all forty shapes, then sends zeros through every row routine. Every label then reads
    ''' 0x00 and every podaci slot holds "00".
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        RectangleShape1.BackStyle = 0
        RectangleShape2.BackStyle = 0
        RectangleShape3.BackStyle = 0
        RectangleShape4.BackStyle = 0
        RectangleShape5.BackStyle = 0
        RectangleShape6.BackStyle = 0
        RectangleShape7.BackStyle = 0
        RectangleShape8.BackStyle = 0
        RectangleShape9.BackStyle = 0
        RectangleShape10.BackStyle = 0
        RectangleShape11.BackStyle = 0
        RectangleShape12.BackStyle = 0
        RectangleShape13.BackStyle = 0
        RectangleShape14.BackStyle = 0
        RectangleShape15.BackStyle = 0
        RectangleShape16.BackStyle = 0
        RectangleShape17.BackStyle = 0
        RectangleShape18.BackStyle = 0
        RectangleShape19.BackStyle = 0
        RectangleShape20.BackStyle = 0
        RectangleShape21.BackStyle = 0
        RectangleShape22.BackStyle = 0
        RectangleShape23.BackStyle = 0
        RectangleShape24.BackStyle = 0
        RectangleShape25.BackStyle = 0
        RectangleShape26.BackStyle = 0
        RectangleShape27.BackStyle = 0
        RectangleShape28.BackStyle = 0
        RectangleShape29.BackStyle = 0
        RectangleShape30.BackStyle = 0
        RectangleShape31.BackStyle = 0
        RectangleShape32.BackStyle = 0
        RectangleShape33.BackStyle = 0
        RectangleShape34.BackStyle = 0
        RectangleShape35.BackStyle = 0
        RectangleShape36.BackStyle = 0
        RectangleShape37.BackStyle = 0
        RectangleShape38.BackStyle = 0
        RectangleShape39.BackStyle = 0
        RectangleShape40.BackStyle = 0
        ' Literal zeros are passed instead of reading the shapes back, so they stay correct only
        ' while they match the BackStyle values set just above.
        Obrada_redak_1(0, 0, 0, 0, 0)
        Obrada_redak_2(0, 0, 0, 0, 0)
        Obrada_redak_3(0, 0, 0, 0, 0)
        Obrada_redak_4(0, 0, 0, 0, 0)
        Obrada_redak_5(0, 0, 0, 0, 0)
        Obrada_redak_6(0, 0, 0, 0, 0)
        Obrada_redak_7(0, 0, 0, 0, 0)
        Obrada_redak_8(0, 0, 0, 0, 0)
        ' Each row call above has already refreshed TextBox1; this call rebuilds it once more from
        ' the same eight entries.
        rezultat()

    End Sub

    ''' <summary>
    ''' Fills all forty shapes and sends 1,1,1,1,1 for every row. 11111 is 31, which formats as
    ''' "1F", so each label shows 0x1F and TextBox1 lists 0x1F eight times.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        RectangleShape1.BackStyle = 1
        RectangleShape2.BackStyle = 1
        RectangleShape3.BackStyle = 1
        RectangleShape4.BackStyle = 1
        RectangleShape5.BackStyle = 1
        RectangleShape6.BackStyle = 1
        RectangleShape7.BackStyle = 1
        RectangleShape8.BackStyle = 1
        RectangleShape9.BackStyle = 1
        RectangleShape10.BackStyle = 1
        RectangleShape11.BackStyle = 1
        RectangleShape12.BackStyle = 1
        RectangleShape13.BackStyle = 1
        RectangleShape14.BackStyle = 1
        RectangleShape15.BackStyle = 1
        RectangleShape16.BackStyle = 1
        RectangleShape17.BackStyle = 1
        RectangleShape18.BackStyle = 1
        RectangleShape19.BackStyle = 1
        RectangleShape20.BackStyle = 1
        RectangleShape21.BackStyle = 1
        RectangleShape22.BackStyle = 1
        RectangleShape23.BackStyle = 1
        RectangleShape24.BackStyle = 1
        RectangleShape25.BackStyle = 1
        RectangleShape26.BackStyle = 1
        RectangleShape27.BackStyle = 1
        RectangleShape28.BackStyle = 1
        RectangleShape29.BackStyle = 1
        RectangleShape30.BackStyle = 1
        RectangleShape31.BackStyle = 1
        RectangleShape32.BackStyle = 1
        RectangleShape33.BackStyle = 1
        RectangleShape34.BackStyle = 1
        RectangleShape35.BackStyle = 1
        RectangleShape36.BackStyle = 1
        RectangleShape37.BackStyle = 1
        RectangleShape38.BackStyle = 1
        RectangleShape39.BackStyle = 1
        RectangleShape40.BackStyle = 1
        ' Like the zeros in Button1_Click, these literal ones must stay in step with the BackStyle
        ' values assigned just above.
        Obrada_redak_1(1, 1, 1, 1, 1)
        Obrada_redak_2(1, 1, 1, 1, 1)
        Obrada_redak_3(1, 1, 1, 1, 1)
        Obrada_redak_4(1, 1, 1, 1, 1)
        Obrada_redak_5(1, 1, 1, 1, 1)
        Obrada_redak_6(1, 1, 1, 1, 1)
        Obrada_redak_7(1, 1, 1, 1, 1)
        Obrada_redak_8(1, 1, 1, 1, 1)
        rezultat()
    End Sub

    ''' <summary>
    ''' Inverts every shape using the same toggle as the click handlers: 0 becomes 1 and any other
    ''' value becomes 0. Only after that are the rows read back. Inverting a row's five bits turns
    ''' value v into 31 minus v, so 0x09 (01001) becomes 0x16 (10110).
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If RectangleShape1.BackStyle = 0 Then
            RectangleShape1.BackStyle = 1
        Else
            RectangleShape1.BackStyle = 0
        End If

        If RectangleShape2.BackStyle = 0 Then
            RectangleShape2.BackStyle = 1
        Else
            RectangleShape2.BackStyle = 0
        End If

        If RectangleShape3.BackStyle = 0 Then
            RectangleShape3.BackStyle = 1
        Else
            RectangleShape3.BackStyle = 0
        End If

        If RectangleShape4.BackStyle = 0 Then
            RectangleShape4.BackStyle = 1
        Else
            RectangleShape4.BackStyle = 0
        End If

        If RectangleShape5.BackStyle = 0 Then
            RectangleShape5.BackStyle = 1
        Else
            RectangleShape5.BackStyle = 0
        End If

        If RectangleShape6.BackStyle = 0 Then
            RectangleShape6.BackStyle = 1
        Else
            RectangleShape6.BackStyle = 0
        End If

        If RectangleShape7.BackStyle = 0 Then
            RectangleShape7.BackStyle = 1
        Else
            RectangleShape7.BackStyle = 0
        End If

        If RectangleShape8.BackStyle = 0 Then
            RectangleShape8.BackStyle = 1
        Else
            RectangleShape8.BackStyle = 0
        End If

        If RectangleShape9.BackStyle = 0 Then
            RectangleShape9.BackStyle = 1
        Else
            RectangleShape9.BackStyle = 0
        End If

        If RectangleShape10.BackStyle = 0 Then
            RectangleShape10.BackStyle = 1
        Else
            RectangleShape10.BackStyle = 0
        End If

        If RectangleShape11.BackStyle = 0 Then
            RectangleShape11.BackStyle = 1
        Else
            RectangleShape11.BackStyle = 0
        End If

        If RectangleShape12.BackStyle = 0 Then
            RectangleShape12.BackStyle = 1
        Else
            RectangleShape12.BackStyle = 0
        End If

        If RectangleShape13.BackStyle = 0 Then
            RectangleShape13.BackStyle = 1
        Else
            RectangleShape13.BackStyle = 0
        End If

        If RectangleShape14.BackStyle = 0 Then
            RectangleShape14.BackStyle = 1
        Else
            RectangleShape14.BackStyle = 0
        End If

        If RectangleShape15.BackStyle = 0 Then
            RectangleShape15.BackStyle = 1
        Else
            RectangleShape15.BackStyle = 0
        End If

        If RectangleShape16.BackStyle = 0 Then
            RectangleShape16.BackStyle = 1
        Else
            RectangleShape16.BackStyle = 0
        End If

        If RectangleShape17.BackStyle = 0 Then
            RectangleShape17.BackStyle = 1
        Else
            RectangleShape17.BackStyle = 0
        End If

        If RectangleShape18.BackStyle = 0 Then
            RectangleShape18.BackStyle = 1
        Else
            RectangleShape18.BackStyle = 0
        End If

        If RectangleShape19.BackStyle = 0 Then
            RectangleShape19.BackStyle = 1
        Else
            RectangleShape19.BackStyle = 0
        End If

        If RectangleShape20.BackStyle = 0 Then
            RectangleShape20.BackStyle = 1
        Else
            RectangleShape20.BackStyle = 0
        End If

        If RectangleShape21.BackStyle = 0 Then
            RectangleShape21.BackStyle = 1
        Else
            RectangleShape21.BackStyle = 0
        End If

        If RectangleShape22.BackStyle = 0 Then
            RectangleShape22.BackStyle = 1
        Else
            RectangleShape22.BackStyle = 0
        End If

        If RectangleShape23.BackStyle = 0 Then
            RectangleShape23.BackStyle = 1
        Else
            RectangleShape23.BackStyle = 0
        End If

        If RectangleShape24.BackStyle = 0 Then
            RectangleShape24.BackStyle = 1
        Else
            RectangleShape24.BackStyle = 0
        End If

        If RectangleShape25.BackStyle = 0 Then
            RectangleShape25.BackStyle = 1
        Else
            RectangleShape25.BackStyle = 0
        End If


        If RectangleShape26.BackStyle = 0 Then
            RectangleShape26.BackStyle = 1
        Else
            RectangleShape26.BackStyle = 0
        End If

        If RectangleShape27.BackStyle = 0 Then
            RectangleShape27.BackStyle = 1
        Else
            RectangleShape27.BackStyle = 0
        End If

        If RectangleShape28.BackStyle = 0 Then
            RectangleShape28.BackStyle = 1
        Else
            RectangleShape28.BackStyle = 0
        End If

        If RectangleShape29.BackStyle = 0 Then
            RectangleShape29.BackStyle = 1
        Else
            RectangleShape29.BackStyle = 0
        End If

        If RectangleShape30.BackStyle = 0 Then
            RectangleShape30.BackStyle = 1
        Else
            RectangleShape30.BackStyle = 0
        End If

        If RectangleShape31.BackStyle = 0 Then
            RectangleShape31.BackStyle = 1
        Else
            RectangleShape31.BackStyle = 0
        End If

        If RectangleShape32.BackStyle = 0 Then
            RectangleShape32.BackStyle = 1
        Else
            RectangleShape32.BackStyle = 0
        End If

        If RectangleShape33.BackStyle = 0 Then
            RectangleShape33.BackStyle = 1
        Else
            RectangleShape33.BackStyle = 0
        End If

        If RectangleShape34.BackStyle = 0 Then
            RectangleShape34.BackStyle = 1
        Else
            RectangleShape34.BackStyle = 0
        End If

        If RectangleShape35.BackStyle = 0 Then
            RectangleShape35.BackStyle = 1
        Else
            RectangleShape35.BackStyle = 0
        End If

        If RectangleShape36.BackStyle = 0 Then
            RectangleShape36.BackStyle = 1
        Else
            RectangleShape36.BackStyle = 0
        End If

        If RectangleShape37.BackStyle = 0 Then
            RectangleShape37.BackStyle = 1
        Else
            RectangleShape37.BackStyle = 0
        End If

        If RectangleShape38.BackStyle = 0 Then
            RectangleShape38.BackStyle = 1
        Else
            RectangleShape38.BackStyle = 0
        End If

        If RectangleShape39.BackStyle = 0 Then
            RectangleShape39.BackStyle = 1
        Else
            RectangleShape39.BackStyle = 0
        End If

        If RectangleShape40.BackStyle = 0 Then
            RectangleShape40.BackStyle = 1
        Else
            RectangleShape40.BackStyle = 0
        End If

        ' The rows are read back from the shapes only after all forty toggles, so each call sees
        ' the new states. Passing them leftmost first keeps each row's first shape as bit 4.
        Obrada_redak_1(RectangleShape1.BackStyle, RectangleShape2.BackStyle, RectangleShape3.BackStyle, RectangleShape4.BackStyle, RectangleShape5.BackStyle)
        Obrada_redak_2(RectangleShape6.BackStyle, RectangleShape7.BackStyle, RectangleShape8.BackStyle, RectangleShape9.BackStyle, RectangleShape10.BackStyle)
        Obrada_redak_3(RectangleShape11.BackStyle, RectangleShape12.BackStyle, RectangleShape13.BackStyle, RectangleShape14.BackStyle, RectangleShape15.BackStyle)
        Obrada_redak_4(RectangleShape16.BackStyle, RectangleShape17.BackStyle, RectangleShape18.BackStyle, RectangleShape19.BackStyle, RectangleShape20.BackStyle)
        Obrada_redak_5(RectangleShape21.BackStyle, RectangleShape22.BackStyle, RectangleShape23.BackStyle, RectangleShape24.BackStyle, RectangleShape25.BackStyle)
        Obrada_redak_6(RectangleShape26.BackStyle, RectangleShape27.BackStyle, RectangleShape28.BackStyle, RectangleShape29.BackStyle, RectangleShape30.BackStyle)
        Obrada_redak_7(RectangleShape31.BackStyle, RectangleShape32.BackStyle, RectangleShape33.BackStyle, RectangleShape34.BackStyle, RectangleShape35.BackStyle)
        Obrada_redak_8(RectangleShape36.BackStyle, RectangleShape37.BackStyle, RectangleShape38.BackStyle, RectangleShape39.BackStyle, RectangleShape40.BackStyle)
        ' As in Button1_Click, each row call above has already updated TextBox1; this rebuilds it
        ' from the same entries.
        rezultat()
    End Sub
End Class

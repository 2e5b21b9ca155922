' Fills an SI prefix reference form when it loads. One StringBuilder is reused to build the title
' and then five columns, each assigned to its own text box: prefix, decimal value, power of ten,
' number name and symbol. Each column has twenty rows separated by line breaks. The OK button
' closes the form.
Imports System.Text

Public Class SIPrefixes

    ''' <summary>
    ''' Closes the form without handing any value back.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        Me.Close()

    End Sub

    Private Sub SIPrefixes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The same builder is reused for every block, so the trim steps between blocks decide what
        ' each text box receives.
        Dim strTemp As New System.Text.StringBuilder

        strTemp.Append("Prefixes in the International System of Units (SI System)")

        Me.lblzTitle.Text = strTemp.ToString

        ' This keeps exactly one character rather than clearing the buffer. After the title, only
        ' ")" is left. The Remove(0, 1) after the next block drops that leftover. The step needs a
        ' non-empty buffer, because Length - 1 would be -1 and Remove would throw.
        strTemp.Remove(0, strTemp.Length - 1)

        strTemp.Append("yotta" & vbCrLf)
        strTemp.Append("zetta" & vbCrLf)
        strTemp.Append("exa" & vbCrLf)
        strTemp.Append("peta" & vbCrLf)

        strTemp.Append("tera" & vbCrLf)
        strTemp.Append("giga" & vbCrLf)
        strTemp.Append("mega" & vbCrLf)
        strTemp.Append("kilo" & vbCrLf)

        strTemp.Append("hecto" & vbCrLf)
        strTemp.Append("deka" & vbCrLf)
        strTemp.Append("deci" & vbCrLf)
        strTemp.Append("centi" & vbCrLf)

        strTemp.Append("milli" & vbCrLf)
        strTemp.Append("micro" & vbCrLf)
        strTemp.Append("nano" & vbCrLf)
        strTemp.Append("pico" & vbCrLf)

        strTemp.Append("femto" & vbCrLf)
        strTemp.Append("atto" & vbCrLf)
        strTemp.Append("zepto" & vbCrLf)
        ' Only "yocto" has no trailing line break in its block, so txtPrefix has no empty last
        ' line. The character kept by the next trim is therefore "o".
        strTemp.Append("yocto")

        ' Drops the ")" kept from the title, so txtPrefix starts with "yotta".
        strTemp.Remove(0, 1)

        Me.txtPrefix.Text = strTemp.ToString

        strTemp.Remove(0, strTemp.Length - 1)

        ' Every block lists its rows in the same order, from 10^24 down to 10^-24, so row n of
        ' each text box describes the same prefix. For example, row 8 is kilo, 1,000, (10^3),
        ' thousand and k, and inserting a row in only one block shifts everything below it.
        strTemp.Append("1,000,000,000,000,000,000,000,000" & vbCrLf)
        strTemp.Append("1,000,000,000,000,000,000,000" & vbCrLf)
        strTemp.Append("1,000,000,000,000,000,000" & vbCrLf)
        strTemp.Append("1,000,000,000,000,000" & vbCrLf)

        strTemp.Append("1,000,000,000,000" & vbCrLf)
        strTemp.Append("1,000,000,000" & vbCrLf)
        strTemp.Append("1,000,000" & vbCrLf)
        strTemp.Append("1,000" & vbCrLf)

        strTemp.Append("100" & vbCrLf)
        strTemp.Append("10" & vbCrLf)
        strTemp.Append("0.1" & vbCrLf)
        strTemp.Append("0.01" & vbCrLf)

        strTemp.Append("0.001" & vbCrLf)
        ' Digits after the decimal point are grouped in threes with commas, mirroring the grouping
        ' of the large values.
        strTemp.Append("0.000,001" & vbCrLf)
        strTemp.Append("0.000,000,001" & vbCrLf)
        strTemp.Append("0.000,000,000,001" & vbCrLf)

        strTemp.Append("0.000,000,000,000,001" & vbCrLf)
        strTemp.Append("0.000,000,000,000,000,001" & vbCrLf)
        strTemp.Append("0.000,000,000,000,000,000,001" & vbCrLf)
        strTemp.Append("0.000,000,000,000,000,000,000,001" & vbCrLf)

        ' Removes the "o" kept from "yocto". This block ends with vbCrLf, so the next trim keeps
        ' its final line feed.
        strTemp.Remove(0, 1)

        Me.txtValue.Text = strTemp.ToString

        strTemp.Remove(0, strTemp.Length - 1)

        strTemp.Append("(10^24)" & vbCrLf)
        strTemp.Append("(10^21)" & vbCrLf)
        strTemp.Append("(10^18)" & vbCrLf)
        strTemp.Append("(10^15)" & vbCrLf)

        strTemp.Append("(10^12)" & vbCrLf)
        strTemp.Append("(10^9)" & vbCrLf)
        strTemp.Append("(10^6)" & vbCrLf)
        strTemp.Append("(10^3)" & vbCrLf)

        strTemp.Append("(10^2)" & vbCrLf)
        strTemp.Append("(10^1)" & vbCrLf)
        strTemp.Append("(10^-1)" & vbCrLf)
        strTemp.Append("(10^-2)" & vbCrLf)

        strTemp.Append("(10^-3)" & vbCrLf)
        strTemp.Append("(10^-6)" & vbCrLf)
        strTemp.Append("(10^-9)" & vbCrLf)
        strTemp.Append("(10^-12)" & vbCrLf)

        strTemp.Append("(10^-15)" & vbCrLf)
        strTemp.Append("(10^-18)" & vbCrLf)
        strTemp.Append("(10^-21)" & vbCrLf)
        strTemp.Append("(10^-24)" & vbCrLf)

        ' Removes the line feed kept from the values block, so txtExponent starts with "(10^24)".
        strTemp.Remove(0, 1)

        Me.txtExponent.Text = strTemp.ToString

        strTemp.Remove(0, strTemp.Length - 1)

        ' The names follow the short scale, with "billion" on the 10^9 row and "trillion" on the
        ' 10^12 row.
        strTemp.Append("septillion" & vbCrLf)
        strTemp.Append("sextillion" & vbCrLf)
        strTemp.Append("quintillion" & vbCrLf)
        strTemp.Append("quadrillion" & vbCrLf)

        strTemp.Append("trillion" & vbCrLf)
        strTemp.Append("billion" & vbCrLf)
        strTemp.Append("million" & vbCrLf)
        strTemp.Append("thousand" & vbCrLf)

        strTemp.Append("hundred" & vbCrLf)
        strTemp.Append("ten" & vbCrLf)
        strTemp.Append("one tenth" & vbCrLf)
        strTemp.Append("one hundredth" & vbCrLf)

        strTemp.Append("one thousandth" & vbCrLf)
        strTemp.Append("one millionth" & vbCrLf)
        strTemp.Append("one billionth" & vbCrLf)
        strTemp.Append("one trillionth" & vbCrLf)

        strTemp.Append("one quadrillionth" & vbCrLf)
        strTemp.Append("one quintillionth" & vbCrLf)
        strTemp.Append("one sextillionth" & vbCrLf)
        strTemp.Append("one septillionth" & vbCrLf)

        strTemp.Remove(0, 1)

        Me.txtName.Text = strTemp.ToString

        strTemp.Remove(0, strTemp.Length - 1)

        strTemp.Append("Y" & vbCrLf)
        strTemp.Append("Z" & vbCrLf)
        strTemp.Append("E" & vbCrLf)
        strTemp.Append("P" & vbCrLf)

        strTemp.Append("T" & vbCrLf)
        strTemp.Append("G" & vbCrLf)
        strTemp.Append("M" & vbCrLf)
        strTemp.Append("k" & vbCrLf)

        strTemp.Append("h" & vbCrLf)
        strTemp.Append("da" & vbCrLf)
        strTemp.Append("d" & vbCrLf)
        strTemp.Append("c" & vbCrLf)

        strTemp.Append("m" & vbCrLf)
        ' The micro row uses the "µ" character, while every other symbol uses Latin letters.
        strTemp.Append("µ" & vbCrLf)
        strTemp.Append("n" & vbCrLf)
        strTemp.Append("p" & vbCrLf)

        strTemp.Append("f" & vbCrLf)
        strTemp.Append("a" & vbCrLf)
        strTemp.Append("z" & vbCrLf)
        strTemp.Append("y" & vbCrLf)

        ' Drops the line feed kept from the names block. The symbol list still ends with a line
        ' break, so txtSymbol has an empty last line.
        strTemp.Remove(0, 1)

        Me.txtSymbol.Text = strTemp.ToString

    End Sub
End Class

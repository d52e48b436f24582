Imports System.Drawing.Printing

Partial Public Class FrmPrintBill

    ''' <summary>
    ''' One bill: the amount, its words and the due date of the main window.
    ''' </summary>
    Private Sub PrintBill_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintBill.PrintPage
        Draw_Bill(e, Replace(Me.TxtMontant.Text, ".", Sep), Me.TxtMontantLetter.Text, Me.DTPEch.Value.ToShortDateString)
    End Sub

    ''' <summary>
    ''' One bill of a series: FrmMultiBill sets ClassCon.StrMnt, StrLetter and StrDateEch from
    ''' its row before each Print.
    ''' </summary>
    Private Sub PrintMultiBill_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintMultiBill.PrintPage
        Draw_Bill(e, Replace(ClassCon.StrMnt, ".", Sep), ClassCon.StrLetter, ClassCon.StrDateEch)
    End Sub

    ''' <summary>
    ''' Draws the fields the preview shows at the "x/y" positions of the layout model id_param,
    ''' shifted by the global offset strGlobalXY. The positions are in Windows' printing units,
    ''' hundredths of an inch from the margins; Mono's printer graphics draw in points from the
    ''' paper's corner (and size a font in points as if at 96 dpi), so there they are moved and
    ''' scaled, and the font is sized in those points, to land where and as Windows prints them.
    ''' </summary>
    Private Sub Draw_Bill(ByVal e As PrintPageEventArgs, ByVal strMnt As String, ByVal strLetter As String, ByVal strDateEch As String)
        Dim k As Single = 1
        Dim origin As PointF
        Dim unit As GraphicsUnit = GraphicsUnit.Point
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso e.PageSettings IsNot Nothing Then
            k = 0.72F
            unit = GraphicsUnit.World
            origin = New PointF(e.MarginBounds.Left * k, e.MarginBounds.Top * k)
        End If
        Dim N As Decimal = Decimal.Round(CDec(strMnt), 3)
        Dim strAmount As String = "#" & Replace(N.ToString(If(N >= 1000, "####### ##0.000", "0.000")), ",", ".")
        Dim strTier As String = If(My.Settings.str_type = "Émetteur", Me.CmbTier.Text, Me.LblCompany.Text)
        Dim strDate As String = Me.DTPDate.Value.ToShortDateString

        ' Company, agency and guarantor in issuer mode; the client, its bank and guarantor
        ' otherwise, as in the preview.
        Dim Party(8) As String
        Dim strLibAgc As String = Me.CmbAgency.Text
        Dim cmd As New OleDb.OleDbCommand()
        cmd.Connection = sqlcon
        If My.Settings.str_type = "Émetteur" Then
            cmd.CommandText = "select s.Lib_Soc,s.Adr_Soc,s.ville_soc,s.aval,s.cinaval,s.adraval,a.adr_agc,a.cod_devise,a.rib from TblSociete s, TblAgency a where s.cod_soc=? and a.idagc=?"
            cmd.Parameters.AddWithValue("@cod_soc", Convert.ToString(Me.LblCompany.Tag))
            cmd.Parameters.AddWithValue("@idagc", Me.CmbAgency.Tag)
        Else
            cmd.CommandText = "select nom_client,adr_client,ville,aval,cinaval,adraval,adr_bank,cod_devise,rib,bank_client from TblClient where cod_client=?"
            cmd.Parameters.AddWithValue("@cod_client", Me.CmbClient.Tag)
        End If
        Dim reader = cmd.ExecuteReader()
        If reader.Read() Then
            For i As Integer = 0 To 8
                Party(i) = reader(i).ToString
            Next
            If My.Settings.str_type <> "Émetteur" Then strLibAgc = reader(9).ToString
        End If
        reader.Close()

        Dim Fields As New Dictionary(Of String, String) From {
            {"mnt1xy", strAmount}, {"mnt2xy", strAmount}, {"ltrxy", strLetter},
            {"tier1xy", strTier}, {"tier2xy", strTier},
            {"date1xy", strDate}, {"date2xy", strDate}, {"ech1xy", strDateEch}, {"ech2xy", strDateEch},
            {"libsoc1xy", Party(0)}, {"libsoc2xy", Party(0)}, {"adrsocxy", Party(1)},
            {"ville1xy", Party(2)}, {"ville2xy", Party(2)},
            {"avalxy", Party(3)}, {"cinavalxy", Party(4)}, {"adravalxy", Party(5)},
            {"libagcxy", strLibAgc}, {"adragcxy", Party(6)}, {"devisexy", Party(7)},
            {"rib1xy", Split_RIB(Party(8))}, {"rib2xy", Split_RIB(Party(8))}, {"msgxy", My.Settings.str_msg}}

        Dim layout As New OleDb.OleDbCommand("select * from TblParamBill where idparam=?", sqlcon)
        layout.Parameters.AddWithValue("@idparam", My.Settings.id_param)
        Dim positions = layout.ExecuteReader()
        If positions.Read() Then
            Using f As New Font("Arial", 9, FontStyle.Regular, unit)
                For Each field In Fields
                    Dim xy() As String = Convert.ToString(positions(field.Key)).Split("/"c)
                    If xy.Length = 2 Then
                        e.Graphics.DrawString(field.Value, f, Brushes.Black, origin.X + k * CSng(Val(xy(0)) + Val(strGlobalXY(0))), origin.Y + k * CSng(Val(xy(1)) + Val(strGlobalXY(1))))
                    End If
                Next
            End Using
        End If
        positions.Close()
    End Sub

    ''' <summary>
    ''' A 20-character RIB in its groups of 2, 3, 5, 2, 5, 1 and 2 characters, spaced as in the
    ''' preview; any other value unchanged.
    ''' </summary>
    Private Function Split_RIB(ByVal strRIB As String) As String
        If strRIB Is Nothing OrElse strRIB.Length <> 20 Then Return strRIB
        Dim Groups() As Integer = {2, 3, 5, 2, 5, 1, 2}
        Dim Spaces() As Integer = {5, 6, 4, 5, 5, 10, 0}
        Dim result As String = ""
        Dim start As Integer = 0
        For i As Integer = 0 To Groups.Length - 1
            result &= strRIB.Substring(start, Groups(i)) & Space(Spaces(i))
            start += Groups(i)
        Next
        Return result
    End Function

End Class

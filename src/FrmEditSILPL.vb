' Opens a form that, when loaded, puts one matching pair of IN and OUT labels in bold, chosen by a
' string kept in the shared application state `ClassMain.AppStato.silpllabelIN`. Load triggers the
' highlighting, and the cancel button closes the form. Every handler catches and discards its
' exceptions, so a failure leaves the labels in their normal style rather than stopping the form.
Option Strict Off
Option Explicit On
Imports VFDataLayer.Stazione

Public Class FrmEditSilPl
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Highlighting runs once per load, so a change to the shared selection after the form is open
    ''' is not reflected until the form is opened again.
    ''' </summary>
    Private Sub FrmEditSilPl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            EvidenziaSILPL()

        Catch Exc As Exception


        End Try

    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        Try

            Me.Close()

        Catch Exc As Exception


        End Try
    End Sub

#Region "Evidenzia SIL PL IN / OUT"


    ''' <summary>
    ''' One bold font is built from the typeface and size of `in_lbl1_34` and shared by both labels
    ''' it is assigned to, so a highlighted label takes that size even if its own size differs.
    ''' </summary>
    Private Sub EvidenziaSILPL()
        Try

            Dim FontGrassetto As Font
            FontGrassetto = New Font(in_lbl1_34.Font.Name, in_lbl1_34.Font.Size, FontStyle.Bold)

            ' Only the IN selection is read, and the OUT label with the same suffix is bolded with
            ' it. For example, "lbl3_810" bolds `in_lbl3_810` and `out_lbl3_810`. A value matching
            ' none of the twenty cases, such as an empty string, leaves every label regular.
            Select Case ClassMain.AppStato.silpllabelIN

                ' Case names pair a digit from 1 to 4 with one of five suffixes, and each maps to
                ' the two controls carrying that name after `in_` and `out_`.
                Case "lbl1_34"

                    in_lbl1_34.Font = FontGrassetto
                    out_lbl1_34.Font = FontGrassetto

                Case "lbl1_57"

                    in_lbl1_57.Font = FontGrassetto
                    out_lbl1_57.Font = FontGrassetto

                Case "lbl1_810"

                    in_lbl1_810.Font = FontGrassetto
                    out_lbl1_810.Font = FontGrassetto

                Case "lbl1_1113"

                    in_lbl1_1113.Font = FontGrassetto
                    out_lbl1_1113.Font = FontGrassetto

                Case "lbl1_1415"

                    in_lbl1_1415.Font = FontGrassetto
                    out_lbl1_1415.Font = FontGrassetto

                Case "lbl2_34"

                    in_lbl2_34.Font = FontGrassetto
                    out_lbl2_34.Font = FontGrassetto

                Case "lbl2_57"

                    in_lbl2_57.Font = FontGrassetto
                    out_lbl2_57.Font = FontGrassetto

                Case "lbl2_810"

                    in_lbl2_810.Font = FontGrassetto
                    out_lbl2_810.Font = FontGrassetto

                Case "lbl2_1113"

                    in_lbl2_1113.Font = FontGrassetto
                    out_lbl2_1113.Font = FontGrassetto

                Case "lbl2_1415"

                    in_lbl2_1415.Font = FontGrassetto
                    out_lbl2_1415.Font = FontGrassetto

                Case "lbl3_34"

                    in_lbl3_34.Font = FontGrassetto
                    out_lbl3_34.Font = FontGrassetto

                Case "lbl3_57"

                    in_lbl3_57.Font = FontGrassetto
                    out_lbl3_57.Font = FontGrassetto

                Case "lbl3_810"

                    in_lbl3_810.Font = FontGrassetto
                    out_lbl3_810.Font = FontGrassetto

                Case "lbl3_1113"

                    in_lbl3_1113.Font = FontGrassetto
                    out_lbl3_1113.Font = FontGrassetto

                Case "lbl3_1415"

                    in_lbl3_1415.Font = FontGrassetto
                    out_lbl3_1415.Font = FontGrassetto

                Case "lbl4_34"

                    in_lbl4_34.Font = FontGrassetto
                    out_lbl4_34.Font = FontGrassetto

                Case "lbl4_57"

                    in_lbl4_57.Font = FontGrassetto
                    out_lbl4_57.Font = FontGrassetto

                Case "lbl4_810"

                    in_lbl4_810.Font = FontGrassetto
                    out_lbl4_810.Font = FontGrassetto

                Case "lbl4_1113"

                    in_lbl4_1113.Font = FontGrassetto
                    out_lbl4_1113.Font = FontGrassetto

                ' Adding a new label pair means adding a case here with the exact string stored in
                ' the shared state.
                Case "lbl4_1415"

                    in_lbl4_1415.Font = FontGrassetto
                    out_lbl4_1415.Font = FontGrassetto

            End Select


        Catch Exc As Exception


        End Try
    End Sub


#End Region

End Class

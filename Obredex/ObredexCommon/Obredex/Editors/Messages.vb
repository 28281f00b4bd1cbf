Namespace ObredexCommon.Obredex.Editors

    ''' <summary>
    ''' The screens' messages to the user: errors, notices and questions, each in a small modal
    ''' window (MesajFormu) whose title is the application name.
    ''' </summary>
    Public Class Messages
        Private ReadOnly Baslik As String

        Public Sub New(applicationName As String)
            Baslik = If(applicationName, "")
        End Sub

        Public ReadOnly Property Saved As String = "Kayıt İşlemi Başarıyla Tamamlandı ..."
        Public ReadOnly Property AskSave As String = "Kaydetmek İstiyor Musunuz ..."
        Public ReadOnly Property AskCloseSave As String = "Kaydedilmemiş Değişiklikler Var. Kaydetmeden Çıkmak İstiyor Musunuz ..."

        ''' <summary>Shows the error's message.</summary>
        Public Sub Hata(ex As Exception)
            Goster("Hata : " & If(ex Is Nothing, "", ex.Message), MesajTuru.Hata, False)
        End Sub

        ''' <summary>Tells the user; isError shows it as an error, otherwise as information.</summary>
        Public Sub Mesaj(text As String, Optional isError As Boolean = False)
            Goster(text, If(isError, MesajTuru.Hata, MesajTuru.Bilgi), False)
        End Sub

        ''' <summary>Asks the user: OK for "Tamam", Cancel for "İptal" or a closed window.</summary>
        Public Function Sor(text As String, Optional isWarning As Boolean = False) As DialogResult
            Return Goster(text, If(isWarning, MesajTuru.Uyari, MesajTuru.Soru), True)
        End Function

        Private Function Goster(metin As String, tur As MesajTuru, soru As Boolean) As DialogResult
            Using frm As New MesajFormu(Baslik, metin, tur, soru)
                Return frm.ShowDialog()
            End Using
        End Function
    End Class

    Public Enum MesajTuru
        Bilgi
        Soru
        Uyari
        Hata
    End Enum

    ''' <summary>
    ''' The message window: the text in lblMesaj, "Tamam" (OK, the AcceptButton) and for a question
    ''' "İptal" (Cancel, the CancelButton).
    ''' </summary>
    Public Class MesajFormu
        Inherits Form

        Public Sub New(baslik As String, metin As String, tur As MesajTuru, soru As Boolean)
            Name = "MesajFormu"
            Text = baslik
            FormBorderStyle = FormBorderStyle.FixedDialog
            MaximizeBox = False
            MinimizeBox = False
            ShowInTaskbar = False
            StartPosition = FormStartPosition.CenterScreen

            Dim genislik As Integer = 380
            Dim yukseklik As Integer = Math.Max(40, TextRenderer.MeasureText(If(metin, ""), Font, New Size(genislik, 0), TextFormatFlags.WordBreak).Height + 8)
            Dim lblMesaj As New Label With {
                .Name = "lblMesaj", .Text = metin, .AutoSize = False,
                .Location = New Point(12, 12), .Size = New Size(genislik, yukseklik),
                .ForeColor = If(tur = MesajTuru.Hata, Color.DarkRed, If(tur = MesajTuru.Uyari, Color.DarkOrange, SystemColors.ControlText))}
            ClientSize = New Size(genislik + 24, yukseklik + 60)

            Dim btnTamam As New Button With {.Name = "btnTamam", .Text = "Tamam", .DialogResult = DialogResult.OK, .Size = New Size(80, 26)}
            Dim btnIptal As New Button With {.Name = "btnIptal", .Text = "İptal", .DialogResult = DialogResult.Cancel, .Size = New Size(80, 26)}
            btnIptal.Location = New Point(ClientSize.Width - 92, ClientSize.Height - 38)
            btnTamam.Location = If(soru, New Point(btnIptal.Left - 88, btnIptal.Top), btnIptal.Location)

            Controls.Add(lblMesaj)
            Controls.Add(btnTamam)
            AcceptButton = btnTamam
            If soru Then
                Controls.Add(btnIptal)
                CancelButton = btnIptal
            Else
                CancelButton = btnTamam
            End If
        End Sub
    End Class

End Namespace

Imports System.Data.SqlClient
Imports ObredexCommon
Imports ObredexCommon.Obredex.Editors

Namespace ObredexForms

    ''' <summary>
    ''' The list dialog the pickers share: the rows of its query in a read-only grid (grdListe).
    ''' Double-click, Enter or "Tamam" (btnTamam) puts the chosen row into Result and closes with
    ''' OK; "İptal" (btnIptal) or Escape closes with Cancel. A dialog gives its query and how a row
    ''' becomes its model.
    ''' </summary>
    Public MustInherit Class FrmListBase(Of T)
        Inherits Form

        ''' <summary>The chosen row, first (and only) item.</summary>
        Public ReadOnly Property Result As New List(Of T)
        Protected ReadOnly Msg As New Messages(Islemler.ApplicationName)
        Private ReadOnly grdListe As New DataGridView
        Private ReadOnly Basliklar As String()

        ''' <param name="baslik">window title</param>
        ''' <param name="basliklar">the column headings, in the order the query selects them</param>
        Protected Sub New(baslik As String, ParamArray basliklar As String())
            Me.Basliklar = basliklar
            Name = Me.GetType().Name
            Text = baslik
            StartPosition = FormStartPosition.CenterScreen
            MinimizeBox = False
            MaximizeBox = False
            ShowInTaskbar = False
            ClientSize = New Size(520, 380)

            With grdListe
                .Name = "grdListe"
                .Location = New Point(8, 8)
                .Size = New Size(504, 326)
                .Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
                .ReadOnly = True
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .MultiSelect = False
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .RowHeadersVisible = False
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            End With
            AddHandler grdListe.CellDoubleClick, Sub(s, e) If e.RowIndex >= 0 Then Sec()

            Dim btnTamam As New Button With {.Name = "btnTamam", .Text = "Tamam", .Size = New Size(80, 26), .Location = New Point(344, 344), .Anchor = AnchorStyles.Bottom Or AnchorStyles.Right, .DialogResult = DialogResult.OK}
            Dim btnIptal As New Button With {.Name = "btnIptal", .Text = "İptal", .Size = New Size(80, 26), .Location = New Point(432, 344), .Anchor = AnchorStyles.Bottom Or AnchorStyles.Right, .DialogResult = DialogResult.Cancel}
            AddHandler btnTamam.Click, Sub() Sec()

            Controls.Add(grdListe)
            Controls.Add(btnTamam)
            Controls.Add(btnIptal)
            AcceptButton = btnTamam
            CancelButton = btnIptal
        End Sub

        ''' <summary>Sets the query's text and parameters on the command.</summary>
        Protected MustOverride Sub SorguHazirla(komut As SqlCommand)

        ''' <summary>The model of a chosen row.</summary>
        Protected MustOverride Function Donustur(satir As DataRow) As T

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Listele()
        End Sub

        Private Sub Listele()
            Try
                Dim Tablo As New DataTable
                Using Baglan As New SqlConnection(Islemler.Command.Connection.ConnectionString)
                    Using Komut As New SqlCommand With {.Connection = Baglan}
                        SorguHazirla(Komut)
                        Using Da As New SqlDataAdapter(Komut)
                            Da.Fill(Tablo)
                        End Using
                    End Using
                End Using
                grdListe.DataSource = Tablo
                For i = 0 To Math.Min(Basliklar.Length, grdListe.Columns.Count) - 1
                    grdListe.Columns(i).HeaderText = Basliklar(i)
                Next
            Catch ex As Exception
                Msg.Hata(ex)
            End Try
        End Sub

        ''' <summary>The selected row (else the current one) becomes Result and the dialog closes with OK.</summary>
        Private Sub Sec()
            Try
                DialogResult = DialogResult.None ' btnTamam's OK stands only once a row is chosen
                Dim Satir As DataGridViewRow = If(grdListe.SelectedRows.Count > 0, grdListe.SelectedRows(0), grdListe.CurrentRow)
                Dim Kayit = TryCast(Satir?.DataBoundItem, DataRowView)
                If Kayit Is Nothing Then Exit Sub
                Result.Clear()
                Result.Add(Donustur(Kayit.Row))
                DialogResult = DialogResult.OK
            Catch ex As Exception
                Msg.Hata(ex)
            End Try
        End Sub

        ''' <summary>Enter picks and Escape cancels even while the grid has the focus.</summary>
        Protected Overrides Function ProcessCmdKey(ByRef m As Message, keyData As Keys) As Boolean
            If keyData = Keys.Enter Then
                Sec()
                Return True
            ElseIf keyData = Keys.Escape Then
                DialogResult = DialogResult.Cancel
                Return True
            End If
            Return MyBase.ProcessCmdKey(m, keyData)
        End Function
    End Class

    ''' <summary>A slip type chosen from one of the slip-type lists.</summary>
    Public Class FisTipModel
        Public Property FisTipNo As Integer
    End Class

End Namespace

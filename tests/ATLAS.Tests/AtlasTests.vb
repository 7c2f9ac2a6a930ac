Imports System.IO
Imports ATLAS.welreVelv2DataSetTableAdapters

''' <summary>
''' Each test seeds meridians and points through the welreVelv2DataSet adapters, then checks
''' FormATLAS_Sis's views or the adapters' saving and concurrency checks.
''' </summary>
Public Class AtlasTests
    ''' <summary>Two meridians (P, IG) saved through the manager, then their points through PontosTableAdapter.Insert.</summary>
    Private Shared Function Seed() As Integer()
        ' Each meridian gets only a code and a name; its seven other columns are left as Nothing.
        Dim ds As New welreVelv2DataSet
        ds.MeridianoGERAL.AddMeridianoGERALRow("P", "Pulmão", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        ds.MeridianoGERAL.AddMeridianoGERALRow("IG", "Intestino Grosso", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim meridianos As New MeridianoGERALTableAdapter
        Dim manager As New TableAdapterManager With {.MeridianoGERALTableAdapter = meridianos}
        ' The manager holds only the meridian adapter, so UpdateAll writes just the two new
        ' MeridianoGERAL rows.
        manager.UpdateAll(ds)
        ' Filling reads the rows back so that the Código keys stored in the database can be handed
        ' to the points.
        meridianos.Fill(ds.MeridianoGERAL)
        ' ids(0) is taken as P and ids(1) as IG, following the order in which Fill returns them;
        ' the grid test also expects P before IG.
        Dim ids = ds.MeridianoGERAL.Select(Function(m) m.Código).ToArray()
        Dim pontos As New PontosTableAdapter
        ' Points are inserted straight through the adapter's Insert, bypassing the dataset. P1
        ' gets image bytes in two columns, P7 leaves everything but its code and name empty, and
        ' IG4 belongs to the second meridian.
        pontos.Insert("P1", "Zhongfu", Png(), Nothing, "Peito", "Tosse", Png(), "Tórax do cão", "Dispneia", "Oblíqua", "Cuidado", Nothing, Nothing, Nothing, Nothing, ids(0))
        pontos.Insert("P7", "Lieque", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, ids(0))
        pontos.Insert("IG4", "Hegu", Nothing, Nothing, "Mão", "Dor", Nothing, "Membro anterior", "Analgesia", "Perpendicular", "Gestantes não", Nothing, Nothing, Nothing, Nothing, ids(1))
        Return ids
    End Function

    Private Shared Function Png() As Byte()
        ' A 4 by 4 bitmap encoded as PNG gives bytes that a PictureBox can decode. Each call
        ' returns a new array.
        Using b As New Bitmap(4, 4), s As New MemoryStream
            b.Save(s, Imaging.ImageFormat.Png)
            Return s.ToArray()
        End Using
    End Function

    Private Shared Function Cells(grid As DataGridView) As String()
        ' Reads the first column of every grid row in display order, converted with CStr.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    <Fact>
    Public Sub AtlasShowsMeridiansPointsAndViews()
        Ui.Run(Sub()
                   Seed()
                   Dim f = ATLAS.My.MyProject.Forms.FormATLAS_Sis
                   f.Show()
                   ' DoEvents handles the messages queued while the form shows, before the grids
                   ' are read.
                   Application.DoEvents()
                   ' The first meridian is current after loading, so the point grid lists only P's
                   ' points. The detail fields show P1 in the pet view, with the dog picture.
                   Assert.Equal({"P", "IG"}, Cells(f.MeridianoGERALDataGridView1))
                   Assert.Equal({"P1", "P7"}, Cells(f.PontosDataGridView1))
                   Assert.Equal("Pulmão", f.MeridianoLabel1.Text)
                   Assert.Equal("Zhongfu", f.NomeChinesLabel1.Text)
                   Assert.Equal("Dispneia", f.FunçãoTextBoxPET.Text)
                   Assert.Equal("Tórax do cão", f.LocalizaçãoTextBoxPET.Text)
                   Assert.Equal("Oblíqua", f.MetodoTextBoxPET.Text)
                   Assert.Equal("Cuidado", f.ObsTextBoxPET.Text)
                   Assert.NotNull(f.PictureBoxDOG.Image)
                   Assert.True(f.PictureBoxDOG.Visible)
                   Assert.False(f.FunçãoTextBoxHOMEM.Visible)

                   ' RadioButton3 switches to the cat view; P1 has image bytes for it too, so the
                   ' picture is loaded.
                   f.RadioButton3.PerformClick()
                   Assert.True(f.PictureBoxCAT.Visible)
                   Assert.False(f.PanelDOG.Visible)
                   Assert.NotNull(f.PictureBoxCAT.Image)

                   ' Making a cell of row 1 current selects IG, which filters the point grid down
                   ' to IG4.
                   f.MeridianoGERALDataGridView1.CurrentCell = f.MeridianoGERALDataGridView1.Rows(1).Cells(0)
                   ' RadioButton1 switches to the human view, which hides the pet fields and the
                   ' cat panel and shows IG4's Localização and Função values.
                   f.RadioButton1.PerformClick()
                   Assert.Equal({"IG4"}, Cells(f.PontosDataGridView1))
                   Assert.Equal("IG4", f.PontoLabel1.Text)
                   Assert.False(f.PanelCAT.Visible)
                   Assert.False(f.FunçãoTextBoxPET.Visible)
                   Assert.True(f.FunçãoTextBoxHOMEM.Visible)
                   Assert.Equal("Dor", f.FunçãoTextBoxHOMEM.Text)
                   Assert.Equal("Mão", f.LocalizaçãoTextBoxHOMEM.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub UpdateAllSavesWhatFillReadsBack()
        Ui.Run(Sub()
                   Dim ids = Seed()
                   Dim ds As New welreVelv2DataSet
                   Dim pontos As New PontosTableAdapter
                   pontos.Fill(ds.Pontos)
                   Dim p = ds.Pontos.Single(Function(r) r.Ponto = "P7")
                   ' P7 is edited in place: it gets a new FunçãoPET, moves to the IG meridian and
                   ' gains a cat image. P1 has its LocalPET column cleared to null.
                   p.FunçãoPET = "Abre o pulmão"
                   p.Cód_meridiano = ids(1)
                   p.FigCAT = Png()
                   ds.Pontos.Single(Function(r) r.Ponto = "P1").SetLocalPETNull()
                   ' Two rows changed, so UpdateAll reports 2, and afterwards the dataset has
                   ' accepted its changes.
                   Assert.Equal(2, New TableAdapterManager With {.PontosTableAdapter = pontos}.UpdateAll(ds))
                   Assert.False(ds.HasChanges())

                   Dim back As New welreVelv2DataSet
                   ' A fresh dataset and adapter read the store, so the checks see stored values
                   ' rather than the edited rows in memory.
                   Call New PontosTableAdapter().Fill(back.Pontos)
                   Dim q = back.Pontos.Single(Function(r) r.Ponto = "P7")
                   Assert.Equal("Abre o pulmão", q.FunçãoPET)
                   Assert.Equal(ids(1), q.Cód_meridiano)
                   ' Assert.Equal compares the byte arrays element by element, so the image must
                   ' round-trip unchanged.
                   Assert.Equal(p.FigCAT, q.FigCAT)
                   Assert.True(back.Pontos.Single(Function(r) r.Ponto = "P1").IsLocalPETNull())
               End Sub)
    End Sub

    <Fact>
    Public Sub ConcurrencyMissIsReportedAndNothingIsWritten()
        Ui.Run(Sub()
                   Seed()
                   Dim ds As New welreVelv2DataSet
                   Dim pontos As New PontosTableAdapter
                   pontos.Fill(ds.Pontos)
                   Dim other As New welreVelv2DataSet
                   Dim them As New PontosTableAdapter
                   ' ds and other each hold their own copy of the same three point rows.
                   them.Fill(other.Pontos)
                   ' The other copy renames IG4 and saves it, so ds's IG4 row now carries stale
                   ' original values.
                   other.Pontos.Single(Function(r) r.Ponto = "IG4").Ponto = "IG4x"
                   Call New TableAdapterManager With {.PontosTableAdapter = them}.UpdateAll(other)
                   ds.Pontos.Single(Function(r) r.Ponto = "P1").Função = "editada"
                   ds.Pontos.Single(Function(r) r.Ponto = "IG4").Função = "perdida?"
                   ' ds edits both P1 and IG4. The IG4 update matches no stored row, so the
                   ' manager throws DBConcurrencyException and rolls back its transaction,
                   ' including the P1 update.
                   Assert.Throws(Of DBConcurrencyException)(Function() New TableAdapterManager With {.PontosTableAdapter = pontos}.UpdateAll(ds))
                   ' The failed save leaves ds's changes pending, so they can still be retried.
                   Assert.True(ds.HasChanges())

                   Dim back As New welreVelv2DataSet
                   pontos.Fill(back.Pontos)
                   ' P1 keeps its seeded Função and the renamed IG4x keeps "Dor", which shows that
                   ' neither edit reached the store.
                   Assert.Equal("Tosse", back.Pontos.Single(Function(r) r.Ponto = "P1").Função)
                   Assert.Equal("Dor", back.Pontos.Single(Function(r) r.Ponto = "IG4x").Função)
               End Sub)
    End Sub
End Class

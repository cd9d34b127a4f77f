Imports System.Threading

''' <summary>
''' Runs the program's forms on one UI thread, as the program does, and answers its message boxes:
''' a WinForms timer finds each MessageBox (a Form under Mono), records its caption and text, and
''' answers it with the next answer given (Yes when none is left).
''' </summary>
Friend Module Layar
    Private Penanda As Control
    Public ReadOnly Pesan As New List(Of String)
    Public ReadOnly Jawaban As New Queue(Of DialogResult)

    Public Sub Jalankan(ByVal Aksi As Action)
        If Penanda Is Nothing Then MulaiUI()
        Dim Galat As Exception = Nothing
        Penanda.Invoke(New MethodInvoker(Sub()
                                             Try
                                                 Aksi()
                                             Catch ex As Exception
                                                 Galat = ex
                                             End Try
                                         End Sub))
        If Galat IsNot Nothing Then Throw New Exception(Galat.Message, Galat)
    End Sub

    Private Sub MulaiUI()
        Dim Siap As New ManualResetEvent(False)
        Dim UI As New Thread(Sub()
                                 Penanda = New Control()
                                 Penanda.CreateControl()
                                 Dim Pengawas As New System.Windows.Forms.Timer With {.Interval = 50}
                                 AddHandler Pengawas.Tick, AddressOf JawabPesan
                                 Pengawas.Start()
                                 Siap.Set()
                                 Application.Run()
                             End Sub)
        UI.SetApartmentState(ApartmentState.STA)
        UI.IsBackground = True
        UI.Start()
        Siap.WaitOne()
    End Sub

    Private Sub JawabPesan(ByVal sender As Object, ByVal e As EventArgs)
        For Each Kotak As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Kotak.GetType().Name = "MessageBoxForm" AndAlso Kotak.Visible Then
                Dim Teks = Kotak.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Pesan.Add(Kotak.Text & " | " & CStr(Teks.GetValue(Kotak)))
                Kotak.DialogResult = If(Jawaban.Count > 0, Jawaban.Dequeue(), DialogResult.Yes)
            End If
        Next
    End Sub

    ''' <summary>A fresh database from the shipped schema, set as the program's LokasiDatabase; the main form connects to it.</summary>
    Public Function DatabaseBaru() As String
        Dim Lokasi As String = IO.Path.Combine(IO.Path.GetTempPath(), "RentalTest-" & Guid.NewGuid().ToString("N") & ".db")
        Using Koneksi As New SQLiteConnection("Data Source=" & Lokasi)
            Koneksi.Open()
            Using Perintah As New SQLiteCommand(IO.File.ReadAllText("DatabaseRental.sql"), Koneksi)
                Perintah.ExecuteNonQuery()
            End Using
        End Using
        Rental_DVD.My.MySettings.Default.LokasiDatabase = Lokasi
        ModuleSQLite.Conn.Close()
        Return Lokasi
    End Function

    ''' <summary>Runs SQL on the program's connection, values as @p0, @p1 ...; returns the first value.</summary>
    Public Function Sql(ByVal Perintah As String, ByVal ParamArray Nilai() As Object) As Object
        Using Cmd As New SQLiteCommand(Perintah, ModuleSQLite.Conn)
            For i = 0 To Nilai.Length - 1
                Cmd.Parameters.AddWithValue("@p" & i, Nilai(i))
            Next
            Return Cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>A fresh database and the main form, shown and logged in as the given user.</summary>
    Public Function MenuUtama(Optional ByVal NamaUser As String = "Ixnorio", Optional ByVal Password As String = "pass") As Rental_DVD.FormMenuUtama
        Dim Menu As Rental_DVD.FormMenuUtama = Nothing
        Jalankan(Sub()
                     For Each Lama As Form In Application.OpenForms.Cast(Of Form)().ToList()
                         If Lama IsNot Penanda Then Lama.Close()
                     Next
                     Pesan.Clear()
                     Jawaban.Clear()
                     DatabaseBaru()
                     Menu = Rental_DVD.My.MyProject.Forms.FormMenuUtama
                     Menu.Show()
                     If NamaUser IsNot Nothing Then
                         Menu.TxtUserName.Text = NamaUser
                         Menu.TxtPassword.Text = Password
                         Menu.CmdLogin.PerformClick()
                     End If
                 End Sub)
        Return Menu
    End Function

    ''' <summary>The program's default form instances (My.Forms).</summary>
    Friend ReadOnly Property Formulir As Rental_DVD.My.MyProject.MyForms
        Get
            Return Rental_DVD.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Clicks a button as a user does: first the tab pages that hold it are brought to the front.</summary>
    Public Sub Klik(ByVal Tombol As Button)
        Dim Induk As Control = Tombol
        Do While Induk IsNot Nothing
            If TypeOf Induk Is TabPage Then CType(Induk.Parent, TabControl).SelectedTab = CType(Induk, TabPage)
            Induk = Induk.Parent
        Loop
        Tombol.PerformClick()
    End Sub

    ''' <summary>Selects a row of a list and clicks, or double-clicks, it.</summary>
    Public Sub KlikBaris(ByVal Daftar As ListView, ByVal Baris As Integer, Optional ByVal Ganda As Boolean = False)
        Daftar.SelectedItems.Clear()
        Daftar.Items(Baris).Selected = True
        Dim Cara = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        If Ganda Then
            GetType(Control).GetMethod("OnDoubleClick", Cara).Invoke(Daftar, {EventArgs.Empty})
            GetType(Control).GetMethod("OnMouseDoubleClick", Cara).Invoke(Daftar, {New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0)})
        Else
            GetType(Control).GetMethod("OnClick", Cara).Invoke(Daftar, {EventArgs.Empty})
        End If
    End Sub

    ''' <summary>The first column of each row of a list.</summary>
    Public Function Kode(ByVal Daftar As ListView) As String()
        Return Daftar.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
    End Function

    ''' <summary>A JPEG picture loaded the way the program's file dialogs load one.</summary>
    Public Function Gambar(ByVal Warna As Color) As Image
        Dim Berkas As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".jpg")
        Using Bmp As New Bitmap(16, 16)
            Using G As Graphics = Graphics.FromImage(Bmp)
                G.Clear(Warna)
            End Using
            Bmp.Save(Berkas, Imaging.ImageFormat.Jpeg)
        End Using
        Return Image.FromFile(Berkas)
    End Function

    Public Function PesanTerakhir() As String
        Return If(Pesan.Count = 0, "", Pesan(Pesan.Count - 1))
    End Function
End Module

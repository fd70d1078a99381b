' Lets the user enter a new item or service, or pick an existing one from the list grid and update
' it, each with a picture and a list of serial numbers and IMEIs. Load points every table adapter
' at ActiveDBConnection, fills the items table and resets the form to new-item mode through
' Bt_New_Click. Clicking column 0 of the list grid copies that item into the text boxes, loads its
' assemblies and serials, and swaps the Save button for Update. Serials are added to or removed
' from the serials grid only in memory; saving or updating writes the item first, then deletes
' every stored serial for the id and inserts each grid row again. The picture sits in Panel1,
' whose scroll position gives drag-panning while the picture box's size gives zooming.
Option Explicit On
Imports System.Data.SqlClient
Namespace talvovio
Public Class Form_goods
    Public Sub New()
        InitializeComponent()
        ' The press point recorded here is what PictureBox_main_MouseMove measures its drag from;
        ' without this handler panning would be measured from the point (0,0).
        AddHandler PictureBox_main.MouseDown, AddressOf PictureBox_main_MouseDown
    End Sub

    Private Sub Form_goods_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call FarsiKeyboard()

        ' Each connection is closed before its string is replaced, because an ADO.NET connection
        ' such as SqlConnection refuses a new connection string while it is open.
        Me.AssembliesTableAdapter.Connection.Close()
        Me.AssembliesTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Me.AssembliesTableAdapter.Connection.Open()

        Me.ImagesTableAdapter.Connection.Close()
        Me.ImagesTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Me.ImagesTableAdapter.Connection.Open()

        Me.SerialsTableAdapter.Connection.Close()
        Me.SerialsTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Me.SerialsTableAdapter.Connection.Open()


        Me.ItemsTableAdapter.Connection.Close()
        Me.ItemsTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Me.ItemsTableAdapter.Connection.Open()
        ' Only the items table is filled at load; assemblies and serials are filled per item when
        ' one is picked or the form is reset.
        Me.ItemsTableAdapter.Fill(Me.DataSet_items.items)

        ' Bt_New_Click ignores its arguments, so Load's sender and e are passed straight through.
        Call Bt_New_Click(sender, e)
        TX_Name.Focus()
    End Sub

    Private Sub Tab_Base_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tab_Base.Click

    End Sub

    Private Sub Bt_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_New.Click
        Bt_update.Visible = False
        BT_Save.Visible = True

        BT_Save.Enabled = True
        ' The id shown here is the key that SaveNewItems and every serial insert use, and the save
        ' checks compare it against 0.
        TX_itemID.Text = LastIDforItems()
        Tx_TRA.Text = ""
        TX_imei.Text = ""
        TX_Name.Text = ""
        TX_Model.Text = ""
        TX_Barcode1.Text = ""
        TX_Brand.Text = ""
        TX_Color.Text = ""
        TX_Country.Text = ""
        TX_ItemCode.Text = ""
        TX_PartNo.Text = ""
        PictureBox_main.BackgroundImage = Nothing
        ImagesTableAdapter.ClearBeforeFill = True
        ' Refilling by the current id replaces the serials table, so the previous item's serials
        ' disappear from the grid.
        SerialsTableAdapter.FillByItemSerialID(Me.DataSet_items.serials, TX_itemID.Text)
        DataGridView_serials.Refresh()


        TabControl1.SelectedTab = Tab_Base
        TabControl1.Focus()
        TX_Name.Focus()
    End Sub

    Private Sub BT_SelectPhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_SelectPhoto.Click
        Dim oResult As DialogResult
        oResult = OpenFileDialog1.ShowDialog()

        If oResult = Windows.Forms.DialogResult.OK AndAlso (OpenFileDialog1.FileName IsNot Nothing Or OpenFileDialog1.FileName <> String.Empty) Then


            Try
                PictureBox_main.BackgroundImageLayout = ImageLayout.Zoom
                ' The file is read into memory, so it is not held open while the image is shown.
                Dim oldImage As Image = PictureBox_main.BackgroundImage
                PictureBox_main.BackgroundImage = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
                ' The old image is disposed only after the new one is assigned, so the box never
                ' shows a disposed image.
                If oldImage IsNot Nothing Then oldImage.Dispose()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub BT_Remove_Photo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Remove_Photo.Click
        ' With no image, Nothing is what SaveNewItems or UpdateItemsbyID receives for the picture.
        PictureBox_main.BackgroundImage = Nothing
    End Sub

    Private Sub BT_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Save.Click
        ' Goods need a nonzero id, a name and a model; a service needs only the id and a name. The
        ' id comparison converts the text box's text to a number.
        If (TX_itemID.Text = 0 Or TX_Name.Text.Trim.Length = 0 Or TX_Model.Text.Trim.Length = 0) And CheckBox_service.Checked = False Then
            MessageBox.Show("Please enter name and model of item", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            TX_Name.Focus()
        ElseIf (TX_itemID.Text = 0 Or TX_Name.Text.Trim.Length = 0) And CheckBox_service.Checked = True Then
            MessageBox.Show("Please enter Name of Service", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            TX_Name.Focus()
        Else

            ' Save is disabled and repainted before the database work so a second click cannot
            ' start another save; Bt_New_Click enables it again after a successful save.
            BT_Save.Enabled = False
            BT_Save.Refresh()
            If SaveNewItems(TX_itemID.Text, TX_ItemCode.Text, TX_Name.Text, TX_Model.Text, TX_Brand.Text, TX_Barcode1.Text, TX_PartNo.Text, PictureBox_main.BackgroundImage, TX_Country.Text, Tx_TRA.Text, TX_Color.Text) = True Then
                Dim ic As New ImageConverter
                For j As Integer = 0 To (ImagesBindingSource.Count - 1)

                Next j
                ' The stored serials are replaced wholesale, so the grid is the only record of
                ' which serials survive: a row removed from the grid is gone from the database
                ' only through this delete and reinsert.
                Delete_AllSerialNoofItemID(TX_itemID.Text)

                ' Grid rows are read by index using the binding source count. This relies on the
                ' grid showing the serials rows one to one with no add-row. Cells(1) is the serial
                ' and Cells(2) is exist, by the designer's column order. The table adapter's insert
                ' writes the IMEI too, which Save_SerialNoforItemID leaves out.
                For i As Integer = 0 To SerialsBindingSource.Count - 1
                    Dim serialno As String = DataGridView_serials.Rows(i).Cells(1).Value
                    Dim exist As Boolean = DataGridView_serials.Rows(i).Cells(2).Value
                    ' Only the item id, trimmed serial, exist flag and IMEI text are given; every
                    ' other column receives Nothing.
                    SerialsTableAdapter.Insert(TX_itemID.Text, Nothing, serialno.Trim(), exist, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, DataGridView_serials.Rows(i).Cells(imei_column.Name).Value.ToString(), Nothing)
                Next i

                MessageBox.Show("New item / service has been added", TX_Name.Text, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
                ' The items table is refilled so the list grid shows the new item, and the form
                ' then returns to new-item mode with the next id.
                ItemsTableAdapter.Fill(DataSet_items.items)
                Call Bt_New_Click(sender, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all these boxes: Enter moves forward to the next tab-stop control,
    ''' including nested ones and wrapping round at the end.
    ''' </summary>
    Private Sub TX_Name_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TX_PartNo.KeyDown, TX_Country.KeyDown, TX_Brand.KeyDown, TX_Color.KeyDown, TX_itemID.KeyDown, TX_Model.KeyDown, TX_Barcode1.KeyDown, TX_ItemCode.KeyDown, TX_Name.KeyDown

        If e.KeyCode = Keys.Enter Then
            SelectNextControl(sender, True, True, True, True)
        End If
    End Sub

    Private Sub TX_Name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX_Name.TextChanged
        If CheckBox_service.Checked = False Then
            ' Save stays enabled only while name and model are filled and the id is above 0;
            ' services skip this, since checking the service box enables Save itself and the save
            ' checks the name.
            If TX_Name.Text.Trim.Length > 0 And TX_Model.Text.Trim.Length > 0 And TX_itemID.Text > 0 Then
                BT_Save.Enabled = True
            Else
                BT_Save.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' The same rule as the name box, recomputed when the model changes.
    ''' </summary>
    Private Sub TX_Model_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX_Model.TextChanged
        If CheckBox_service.Checked = False Then
            If TX_Name.Text.Trim.Length > 0 And TX_Model.Text.Trim.Length > 0 And TX_itemID.Text > 0 Then
                BT_Save.Enabled = True
            Else
                BT_Save.Enabled = False
            End If
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Only clicks in column 0 load an item; clicks elsewhere leave the form as it is.
        If e.ColumnIndex = 0 Then
            Bt_update.Enabled = True

            TX_itemID.Text = DataGridView1.Rows(e.RowIndex).Cells(IdData_Column.Index).Value
            ' TRA number, barcode and color are looked up by id through helper functions, while
            ' the other fields come from the clicked row's cells.
            Tx_TRA.Text = ItemID_to_TRAno(TX_itemID.Text)

            TX_Barcode1.Text = ItemID_to_barcode1(TX_itemID.Text)
            TX_Color.Text = ItemID_to_color(TX_itemID.Text)
            ' IIf evaluates both branches, which is harmless here because each branch only reads
            ' the cell; a DBNull cell becomes an empty string.
            TX_PartNo.Text = IIf(IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(partno_column.Index).Value), "", DataGridView1.Rows(e.RowIndex).Cells(partno_column.Index).Value)
            TX_Country.Text = IIf(IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(country_column.Index).Value), "", DataGridView1.Rows(e.RowIndex).Cells(country_column.Index).Value)
            TX_Brand.Text = IIf(IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(Brand_Column.Index).Value), "", DataGridView1.Rows(e.RowIndex).Cells(Brand_Column.Index).Value)
            TX_ItemCode.Text = IIf(IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(Userid_Column.Name).Value), "", DataGridView1.Rows(e.RowIndex).Cells(Userid_Column.Name).Value)
            TX_Name.Text = IIf(IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(Name_Column.Name).Value), "", DataGridView1.Rows(e.RowIndex).Cells(Name_Column.Name).Value)
            TX_Model.Text = IIf(IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(Model_Column.Name).Value), "", DataGridView1.Rows(e.RowIndex).Cells(Model_Column.Name).Value)

            ImagesTableAdapter.ClearBeforeFill = True
            AssembliesTableAdapter.ClearBeforeFill = True
            ' ClearBeforeFill makes each fill replace the previous item's assemblies and serials
            ' instead of adding to them.
            AssembliesTableAdapter.FillByID(Me.DataSet_items.assemblies, TX_itemID.Text)
            SerialsTableAdapter.FillByItemSerialID(Me.DataSet_items.serials, TX_itemID.Text)
            DataGridView_serials.Refresh()

            ' The picture box returns to its 474 by 474 base size, undoing any zoom from the
            ' previous item.
            PictureBox_main.Width = 474
            PictureBox_main.Height = 474
            Dim ic As New ImageConverter

            If IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(Image_Column.Name).Value) Then
                PictureBox_main.BackgroundImage = Nothing
                PictureBox_main.BackgroundImageLayout = ImageLayout.Zoom
            Else
                ' ImageConverter.ConvertFrom turns the stored image bytes from the grid cell into
                ' an Image.
                PictureBox_main.BackgroundImage = ic.ConvertFrom(DataGridView1.Rows(e.RowIndex).Cells(Image_Column.Name).Value)
                PictureBox_main.BackgroundImageLayout = ImageLayout.Zoom
            End If
            TabControl1.SelectTab(0)
            ' Update replaces Save until the form is reset; Bt_update was enabled above because a
            ' finished update leaves it disabled.
            Bt_update.Visible = True
            BT_Save.Visible = False
            DataGridView1.Dock = DockStyle.None
            TX_Name.Focus()
        End If
    End Sub

    Private Sub Bt_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_update.Click

        ' Like the new-item check, a service needs only a name, while goods need a name and a
        ' model.
        If TX_itemID.Text = 0 Or TX_Name.Text.Trim.Length = 0 Or (TX_Model.Text.Trim.Length = 0 And CheckBox_service.Checked = False) Then
            MessageBox.Show("شرح کالا و مدل کالا را وارد کنید", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            TX_Name.Focus()
        Else
            ' Update stays disabled after a successful update until another row is picked in the
            ' list grid.
            Bt_update.Enabled = False
            Bt_update.Refresh()
            ' The second argument is always 1 from this form; the rest match the new-item save.
            If UpdateItemsbyID(TX_itemID.Text, 1, TX_ItemCode.Text, TX_Name.Text, TX_Model.Text, TX_Brand.Text, TX_Barcode1.Text, TX_PartNo.Text, PictureBox_main.BackgroundImage, TX_Country.Text, Tx_TRA.Text, TX_Color.Text) = True Then

                Dim ic As New ImageConverter

                For j As Integer = 0 To (ImagesBindingSource.Count - 1)

                Next j
                ' Stored serials are deleted and the grid rows inserted again, exactly as in the
                ' new-item save.
                Delete_AllSerialNoofItemID(TX_itemID.Text)

                For i As Integer = 0 To SerialsBindingSource.Count - 1
                    Dim serialno As String = DataGridView_serials.Rows(i).Cells(1).Value
                    Dim exist As Boolean = DataGridView_serials.Rows(i).Cells(2).Value
                    SerialsTableAdapter.Insert(TX_itemID.Text, Nothing, serialno.Trim(), exist, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, DataGridView_serials.Rows(i).Cells(imei_column.Name).Value.ToString(), Nothing)
                Next i

                MessageBox.Show("تغییرات ثبت شد", TX_Name.Text, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
                ItemsTableAdapter.Fill(DataSet_items.items)
                ' After an update the form moves to the list tab instead of resetting, so Update
                ' stays visible but disabled.
                Call Button3_Click(sender, e)
            End If

        End If



    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox_image_description_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView_ImageAlbums_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub DataGridView_ImageAlbums_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub DataGridView_ImageAlbums_RowStateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowStateChangedEventArgs)

    End Sub

    Private Sub TX_PartNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX_PartNo.TextChanged

    End Sub

    Private Sub TX_Barcode1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX_Barcode1.TextChanged

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Stored serials are checked first through SerialNoExistinRecords; the grid loops below
        ' then catch serials already added in this session but not yet saved.
        If SerialNoExistinRecords(Tx_serialNo.Text, TX_itemID.Text) = True Then
            MsgBox("شماره سریال: " & vbCrLf & Tx_serialNo.Text.Trim & vbCrLf & " قبلا ثبت شده است")
            Tx_serialNo.SelectAll()
            Tx_serialNo.Focus()
            Exit Sub
        End If


        Dim found_serial As Boolean = False
        Dim found_imei As Boolean = False
        ' Both loops compare trimmed text, so a typed "A1 " matches a grid serial "A1". The IMEI
        ' check runs only when an IMEI was typed, so several rows may have a blank IMEI.
        For j As Integer = 0 To (DataGridView_serials.Rows.Count - 1)
            If DataGridView_serials.Rows(j).Cells(Serial_Serialno_Column.Name).Value.ToString.Trim = Tx_serialNo.Text.Trim Then
                found_serial = True
                Exit For
            End If
        Next j
        For i As Integer = 0 To (DataGridView_serials.Rows.Count - 1)
            If TX_imei.Text.Trim.Length > 0 AndAlso DataGridView_serials.Rows(i).Cells(imei_column.Name).Value.ToString.Trim = TX_imei.Text.Trim Then
                found_imei = True
                Exit For
            End If
        Next i
        If found_serial = False And found_imei = False Then
            ' The new row's cells are written through the grid row at the binding position, which
            ' relies on grid rows and binding rows lining up one to one.
            SerialsBindingSource.AddNew()
            ' Mono's BindingSource.AddNew leaves Position where it was: move it to the new (last) row.
            SerialsBindingSource.MoveLast()
            DataGridView_serials.Rows(SerialsBindingSource.Position).Cells(Seirla_Id_Column.Name).Value = TX_itemID.Text
            DataGridView_serials.Rows(SerialsBindingSource.Position).Cells(Serial_Serialno_Column.Name).Value = Tx_serialNo.Text.Trim
            ' Serials added here are always marked as existing.
            DataGridView_serials.Rows(SerialsBindingSource.Position).Cells(Serial_Exist_Column.Name).Value = True
            DataGridView_serials.Rows(SerialsBindingSource.Position).Cells(imei_column.Name).Value = TX_imei.Text.Trim
            DataGridView_serials.Refresh()
            Tx_serialNo.Text = ""
            TX_imei.Text = ""


        Else
            ' Both duplicate messages can appear; when both do, focus ends on the IMEI box.
            If found_serial = True Then
                MsgBox("شماره سریال: " & Tx_serialNo.Text.Trim & " در این جدول وجود دارد")
                Tx_serialNo.SelectAll()
                Tx_serialNo.Focus()
            End If
            If found_imei = True Then
                MsgBox("شماره IMEI : " & TX_imei.Text.Trim & " در این جدول وجود دارد")

                TX_imei.SelectAll()
                TX_imei.Focus()
            End If

        End If

    End Sub

    Private Sub DataGridView_serials_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_serials.CellClick
        ' Column 3 acts as the delete button, and RowIndex 0 or more skips header clicks. A
        ' non-empty result from SerialNoExistInInvoices is shown as the invoice the serial was
        ' used in, and deleting is refused.
        If e.ColumnIndex = 3 AndAlso e.RowIndex >= 0 Then
            If SerialNoExistInInvoices(DataGridView_serials.Rows(e.RowIndex).Cells(1).Value).Trim.Length > 0 Then
                MsgBox("این شماره سریال در فاکتور ش:" & SerialNoExistInInvoices(DataGridView_serials.Rows(e.RowIndex).Cells(1).Value).ToString & " ثبت و استفاده شده است و قابل حذف نمی باشد")

            Else

                If MessageBox.Show("از حذف این شماره سریال مطمئن هستید؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    ' The row leaves only the binding source; the database changes at the next
                    ' save or update.
                    SerialsBindingSource.RemoveAt(e.RowIndex)
                End If
            End If
        End If
    End Sub

    Private Sub DataGridView_serials_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_serials.CellContentClick

    End Sub

    Private Sub PictureBox_Album_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox_main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_main.Click
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TabControl1.SelectedTab = TabPage_list
        TabControl1.Focus()
    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Escape Then
            TX_Name.Focus()
        End If
    End Sub

    Private Sub Panel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.Click
        ' Clicking the panel undocks it so its own size stops following the container.
        Panel1.Dock = DockStyle.None
    End Sub

    Private Sub Panel1_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseWheel
        ' Wheel up zooms in one step; wheel down, or a zero delta, zooms out.
        If e.Delta > 0 Then
            Call Button_ZoomIn_main_Click(sender, e)
        Else
            Call Button_ZoomOut_main_Click(sender, e)
        End If
    End Sub

    Private Sub PictureBox_main_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_main.MouseHover, Panel1.MouseHover
        ' Wheel input goes to the focused control, so the picture takes focus whenever the pointer
        ' rests on it or on its panel.
        PictureBox_main.Focus()
    End Sub

    ''' <summary>
    ''' Point where the left button went down on the picture, in the picture's own coordinates.
    ''' </summary>
    Private m_PanStartPoint As New Point
    Private Sub PictureBox_main_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        m_PanStartPoint = New Point(e.X, e.Y)
    End Sub
    Private Sub PictureBox_main_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_main.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim DeltaX As Integer = (m_PanStartPoint.X - e.X)
            Dim DeltaY As Integer = (m_PanStartPoint.Y - e.Y)
            'Drag the mouse 
            Panel1.AutoScrollPosition = New Point((DeltaX - Panel1.AutoScrollPosition.X), (DeltaY - Panel1.AutoScrollPosition.Y))
        End If


    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox_Album_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox_Album_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)


    End Sub
    Private Function mscroll(ByVal _x As Integer, ByVal _y As Integer)

    End Function
    Private Sub PictureBox_Album_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Delta > 0 Then
            Call Button_ZoomIn_Click(sender, e)
        Else
            Call Button_zoomOut_Click(sender, e)
        End If
    End Sub

    Private Sub Button_ZoomIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button_zoomOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button_ZoomOut_main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ZoomOut_main.Click

        ' Zooming out halves the size but never below 474 wide: 1000 becomes 500, while 800 would
        ' give 400 and is set to 474 by 474. With no image, or a width already at 474 or less, the
        ' box becomes 474 by 280.
        If IsNothing(PictureBox_main.BackgroundImage) = False And PictureBox_main.Width > 474 Then
            If Int(PictureBox_main.Width / 2) < 474 Then
                PictureBox_main.Width = 474
                PictureBox_main.Height = 474
            Else
                PictureBox_main.Width = Int(PictureBox_main.Width / 2)
                PictureBox_main.Height = Int(PictureBox_main.Height / 2)
            End If
        Else
            PictureBox_main.Width = 474
            PictureBox_main.Height = 280
        End If
    End Sub

    Private Sub Button_ZoomIn_main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ZoomIn_main.Click
        ' Each step grows the box by 10% and truncates, so 474 becomes 521; the panel's scrolling
        ' follows the larger box.
        PictureBox_main.Width = Int(PictureBox_main.Width * 1.1)
        PictureBox_main.Height = Int(PictureBox_main.Height * 1.1)

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
    End Sub

    Private Sub CheckBox_service_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_service.CheckedChanged
        If CheckBox_service.Checked = True Then
            ' Save is enabled at once for services because the save itself checks the name;
            ' unchecking leaves Save alone until the name or model text changes again.
            BT_Save.Enabled = True
            GroupBox_item.Visible = False
            Label_itemdescription.Visible = False
            Label_serviceDescription.Visible = True
        Else
            GroupBox_item.Visible = True
            Label_itemdescription.Visible = True
            Label_serviceDescription.Visible = False
        End If
        TX_Name.Focus()
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    ''' <summary>
    ''' Attaching any handler stops the list grid from showing its default data-error dialog; the
    ''' returned value plays no part in the event.
    ''' </summary>
    Private Function gridErrors() As Boolean Handles DataGridView1.DataError

        Return True
    End Function

    Private Sub PictureBox_main_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_main.DoubleClick

    End Sub

    Private Sub PictureBox_main_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox_main.MouseDoubleClick
        ' A double-click on the picture zooms in by one step.
        Call Button_ZoomIn_main_Click(e, e)
    End Sub

    ''' <summary>
    ''' When a new row is committed, the DataView raises ItemAdded for it a second time. .NET's grid
    ''' ignores the repeat; Mono's appends a grid row with no data row behind it (always the last),
    ''' which the loops over the grid rows then meet. That extra grid row is dropped here.
    ''' </summary>
    Private Sub SerialsBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles SerialsBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso DataGridView_serials.Rows.Count > SerialsBindingSource.Count Then
            DataGridView_serials.Rows.RemoveAt(DataGridView_serials.Rows.Count - 1)
        End If
    End Sub

    ''' <summary>
    ''' Items without a picture (services, goods saved without one) store NULL. Mono's image cell hands
    ''' it to the ImageConverter, which cannot convert DBNull and stops the grid painting (.NET shows no
    ''' image): it is shown as none.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If IsDBNull(e.Value) AndAlso e.ColumnIndex = Image_Column.Index Then
            e.Value = Nothing
            e.FormattingApplied = True
        End If
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Returns the form to new-item mode, the same as the New button.
        Call Bt_New_Click(e, e)
    End Sub
End Class
End Namespace

' Loads the items table into a grid using the active database connection. It copies the current
' row's fields into text boxes and shows the row's stored image in a picture box that can be
' zoomed and dragged inside a scrolling panel. Pressing Enter in the grid copies the selected row
' and closes the form. F2, Insert and Button1 open Form_goods modally and then refill the table.
' Panning needs MouseDown to set m_PanStartPoint before MouseMove reads it.
Namespace talvovio
Partial Public Class Form_list_goods
    ''' <summary>
    ''' Where the last mouse press landed, in picture box coordinates; it is the fixed anchor for
    ''' each drag step.
    ''' </summary>
    Private m_PanStartPoint As New Point

    Public Sub New()
        InitializeComponent()
        ' Wired by hand after InitializeComponent, because only then does the picture box exist.
        AddHandler PictureBox_main.MouseDown, AddressOf PictureBox_main_MouseDown
    End Sub

    Private Sub Form_list_goods_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F2 Then
            Button1_Click(sender, e)
        End If
    End Sub

    Private Sub Form_list_goods_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ConnectionString can only be changed on a closed connection, so the connection is closed
        ' before the string is swapped.
        Me.ItemsTableAdapter.Connection.Close()
        Me.ItemsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Me.ItemsTableAdapter.Connection.Open()
        Me.ItemsTableAdapter.Fill(Me.DataSet_items.items)
        Me.ItemsTableAdapter.Connection.Close()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Reads the row at the binding source's current position. The cells are looked up by
            ' column name or by column index, and either way gives the same cell.
            Tx_code.Text = DataGridView1.Rows(ItemsBindingSource.Position).Cells(Id_Column.Name).Value
            ' IIf evaluates both branches, so ToString always runs. A blank or whitespace-only
            ' value (DBNull also gives an empty string) becomes "", and any other value is
            ' assigned unchanged.
            tx_name.Text = IIf(DataGridView1.Rows(ItemsBindingSource.Position).Cells(Name_Column.Name).Value.ToString.Trim.Length = 0, "", DataGridView1.Rows(ItemsBindingSource.Position).Cells(Name_Column.Name).Value)
            TX_Brand.Text = IIf(DataGridView1.Rows(ItemsBindingSource.Position).Cells(brand_column.Index).Value.ToString.Trim.Length = 0, "", DataGridView1.Rows(ItemsBindingSource.Position).Cells(brand_column.Index).Value)
            TX_model.Text = IIf(DataGridView1.Rows(ItemsBindingSource.Position).Cells(Model_Column.Index).Value.ToString.Trim.Length = 0, "", DataGridView1.Rows(ItemsBindingSource.Position).Cells(Model_Column.Index).Value)
            TX_Color.Text = IIf(DataGridView1.Rows(ItemsBindingSource.Position).Cells(color_column.Index).Value.ToString.Trim.Length = 0, "", DataGridView1.Rows(ItemsBindingSource.Position).Cells(color_column.Index).Value)
            TX_country.Text = IIf(DataGridView1.Rows(ItemsBindingSource.Position).Cells(country_column.Index).Value.ToString.Trim.Length = 0, "", DataGridView1.Rows(ItemsBindingSource.Position).Cells(country_column.Index).Value)
            TX_partno.Text = IIf(DataGridView1.Rows(ItemsBindingSource.Position).Cells(partno_column.Index).Value.ToString.Trim.Length = 0, "", DataGridView1.Rows(ItemsBindingSource.Position).Cells(partno_column.Index).Value)

            ' Suppressing the key press stops the grid from also moving to the next row before the
            ' form closes.
            e.SuppressKeyPress = True
            Me.Close()


        End If
        If e.KeyCode = Keys.Insert Then
            Button1_Click(sender, e)
        End If
    End Sub

    Private Sub DataGridView1_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        ' RowEnter passes the index of the row being entered, so the text boxes follow keyboard
        ' and mouse navigation. The blank-to-empty rule here is the same as for Enter.
        Tx_code.Text = DataGridView1.Rows(e.RowIndex).Cells(Id_Column.Name).Value
        tx_name.Text = IIf(DataGridView1.Rows(e.RowIndex).Cells(Name_Column.Name).Value.ToString.Trim.Length = 0, "", DataGridView1.Rows(e.RowIndex).Cells(Name_Column.Name).Value)
        TX_Brand.Text = IIf(DataGridView1.Rows(e.RowIndex).Cells(brand_column.Index).Value.ToString.Trim.Length = 0, "", DataGridView1.Rows(e.RowIndex).Cells(brand_column.Index).Value)
        TX_model.Text = IIf(DataGridView1.Rows(e.RowIndex).Cells(Model_Column.Index).Value.ToString.Trim.Length = 0, "", DataGridView1.Rows(e.RowIndex).Cells(Model_Column.Index).Value)
        TX_Color.Text = IIf(DataGridView1.Rows(e.RowIndex).Cells(color_column.Index).Value.ToString.Trim.Length = 0, "", DataGridView1.Rows(e.RowIndex).Cells(color_column.Index).Value)
        TX_country.Text = IIf(DataGridView1.Rows(e.RowIndex).Cells(country_column.Index).Value.ToString.Trim.Length = 0, "", DataGridView1.Rows(e.RowIndex).Cells(country_column.Index).Value)
        TX_partno.Text = IIf(DataGridView1.Rows(e.RowIndex).Cells(partno_column.Index).Value.ToString.Trim.Length = 0, "", DataGridView1.Rows(e.RowIndex).Cells(partno_column.Index).Value)

        ' ImageConverter turns the byte array stored in the image cell into an Image.
        Dim converter As New ImageConverter
        If IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(Image_Column.Name).Value) Then
            PictureBox_main.BackgroundImage = Nothing
            PictureBox_main.BackgroundImageLayout = ImageLayout.Zoom

        Else
            Try
                ' The previous image is held so it can be disposed only after the new one is in
                ' place.
                Dim oldImage As Image = PictureBox_main.BackgroundImage
                PictureBox_main.BackgroundImage = converter.ConvertFrom(DataGridView1.Rows(e.RowIndex).Cells(Image_Column.Name).Value)
                If oldImage IsNot Nothing Then oldImage.Dispose()
                PictureBox_main.BackgroundImageLayout = ImageLayout.Zoom
            Catch ex As Exception
                ' Any conversion error leaves the picture box empty instead of raising.
                PictureBox_main.BackgroundImage = Nothing
            End Try
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form_goods.ShowDialog()
        ' The table is refilled after the dialog closes so that edits made in Form_goods appear.
        ' Focus goes back to the grid so its keyboard shortcuts keep working.
        Me.ItemsTableAdapter.Fill(Me.DataSet_items.items)
        DataGridView1.Focus()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button_ZoomIn_main_Click(sender As Object, e As EventArgs) Handles Button_ZoomIn_main.Click
        ' Each click grows the box by 10%, truncated; for example 390x280 becomes 429x308.
        PictureBox_main.Width = Int(PictureBox_main.Width * 1.1)
        PictureBox_main.Height = Int(PictureBox_main.Height * 1.1)
    End Sub

    Private Sub Button_ZoomOut_main_Click(sender As Object, e As EventArgs) Handles Button_ZoomOut_main.Click
        ' The box halves only while the result stays at least 390 wide. For example, 1000 becomes
        ' 500, and then 500 would give 250, so it snaps to 390x280. With no image, or a width
        ' already at or below 390, it resets to 390x280.
        If Not IsNothing(PictureBox_main.BackgroundImage) And PictureBox_main.Width > 390 Then
            If Int(PictureBox_main.Width / 2) < 390 Then
                PictureBox_main.Width = 390
                PictureBox_main.Height = 280

            Else
                PictureBox_main.Width = Int(PictureBox_main.Width / 2)
                PictureBox_main.Height = Int(PictureBox_main.Height / 2)
            End If

        Else
            PictureBox_main.Width = 390
            PictureBox_main.Height = 280
        End If

    End Sub

    Private Sub PictureBox_main_Click(sender As Object, e As EventArgs) Handles PictureBox_main.Click

    End Sub

    Private Sub PictureBox_main_MouseHover(sender As Object, e As EventArgs) Handles PictureBox_main.MouseHover
        PictureBox_main.Focus()
    End Sub

    Private Sub PictureBox_main_MouseDown(sender As Object, e As MouseEventArgs)
        m_PanStartPoint = New Point(e.X, e.Y)
    End Sub

    Private Sub PictureBox_main_MouseMove(sender As Object, e As MouseEventArgs) Handles PictureBox_main.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The AutoScrollPosition getter returns negative offsets while the setter takes
            ' positive ones, so subtracting the read value adds the current scroll. For example,
            ' with the scroll at -50 and a drag from x=100 to x=80, the new X is 20 + 50 = 70.
            Panel1.AutoScrollPosition = New Point((m_PanStartPoint.X - e.X) - Panel1.AutoScrollPosition.X, _
                (m_PanStartPoint.Y - e.Y) - Panel1.AutoScrollPosition.Y)
        End If
    End Sub

End Class
End Namespace

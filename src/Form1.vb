''' <summary>
''' Edits a radio's memory image through form controls, and moves that image between the form, files
''' and a radio on a serial port. At load, the controls inside chosen containers are walked in order
''' into tables that give each control a byte address. ControlsToBytes and BytesToControls then
''' translate the settings area, and FormToImage and ImageToForm add the DTMF rows and one record
''' per channel row. Every radio operation runs through RunSession: it opens the port, does a
''' handshake, exchanges carriage-return-terminated commands and hex replies, then closes the port.
''' A configuration file next to the assembly is read before the tables are built. It sets the
''' channel count, the frequency limits, the handshake string, the option check boxes and each side
''' key's list of function codes. m_Image keeps the last image that was loaded, read or written, and
''' its identity and password bytes carry over into each new image built from the form.
''' </summary>
Public Class Form1

    '---------------------------------------------------------------------------
    ' The radio's memory map (byte addresses)
    '---------------------------------------------------------------------------
    Friend Const ADDR_MODEL As Integer = &H0
    Friend Const ADDR_VERSION As Integer = &H10
    Friend Const ADDR_SERIAL As Integer = &H20
    Friend Const ADDR_DATE As Integer = &H30
    Friend Const ADDR_PASSWORD As Integer = &H38
    ''' <summary>
    ''' Settings begin here and must end before ADDR_DTMF; Form1_Load throws if the table built from
    ''' the controls runs past that address.
    ''' </summary>
    Friend Const ADDR_SETTINGS As Integer = &H40
    ''' <summary>
    ''' Sixteen DTMF rows of 16 alias bytes plus 16 code bytes take 512 bytes, from &amp;H400 up to
    ''' &amp;H600, which is exactly where the channels begin.
    ''' </summary>
    Friend Const ADDR_DTMF As Integer = &H400
    ''' <summary>
    ''' Channel row i starts at &amp;H600 + i * CHANNEL_SIZE, so the image length depends on how
    ''' many rows the channel grid has.
    ''' </summary>
    Friend Const ADDR_CHANNELS As Integer = &H600
    ''' <summary>
    ''' The calibration area is not part of the image; it is read and written only by the
    ''' calibration routines, through its own buffer.
    ''' </summary>
    Friend Const ADDR_CALIBRATION As Integer = &H9000
    Friend Const IDENTITY_LENGTH As Integer = 16
    Friend Const DATE_LENGTH As Integer = 8
    Friend Const PASSWORD_LENGTH As Integer = 8
    Friend Const TEXT_LENGTH As Integer = 16
    Friend Const DTMF_ROWS As Integer = 16
    Friend Const DTMF_ALIAS_LENGTH As Integer = 16
    Friend Const DTMF_CODE_LENGTH As Integer = 16
    ''' <summary>
    ''' A record holds 8 frequency bytes, 2 bytes per combo column and 16 name bytes; to fit in 64
    ''' bytes there can be at most 20 combo columns.
    ''' </summary>
    Friend Const CHANNEL_SIZE As Integer = 64
    Friend Const CHANNEL_NAME_LENGTH As Integer = 16
    ''' <summary>
    ''' One R or W command carries at most 64 bytes, which is 128 hex digits on the line.
    ''' </summary>
    Friend Const BLOCK_LENGTH As Integer = &H40
    Friend Const CONFIG_FILE As String = "JALRADOR.cfg"

    ''' <summary>
    ''' Text fields use code page 936, where a character takes one or two bytes, so a 16-byte field
    ''' can hold fewer than 16 characters.
    ''' </summary>
    Private Shared ReadOnly Gbk As System.Text.Encoding = System.Text.Encoding.GetEncoding(936)
    ''' <summary>
    ''' Frequencies and configuration numbers always use '.' as the decimal point, whatever the
    ''' system locale is.
    ''' </summary>
    Private Shared ReadOnly Invariant As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture

    'One entry of the ordered table of controls that the image is made of.
    Private Class Field
        Public Control As Control
        ''' <summary>
        ''' An absolute address; the conversion routines subtract a base from it, so that a buffer
        ''' can start somewhere other than address 0.
        ''' </summary>
        Public Address As Integer
        Public Length As Integer
    End Class

    ''' <summary>
    ''' Carries a message that is already meant for the user; RunSession returns it unchanged, which
    ''' keeps protocol failures apart from I/O errors.
    ''' </summary>
    Private Class LinkException
        Inherits Exception
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    ''' <summary>
    ''' Controls of the settings pages, in the order of their controls collections, with addresses
    ''' from ADDR_SETTINGS upward.
    ''' </summary>
    Private m_Settings As List(Of Field)
    Private m_Calibration As List(Of Field)
    ''' <summary>
    ''' The sum of the calibration field lengths, which is the number of bytes read and written in
    ''' calibration mode.
    ''' </summary>
    Private m_CalibrationLength As Integer
    ''' <summary>
    ''' The calibration controls' values as set in the designer, captured at load so that Button2
    ''' can restore them.
    ''' </summary>
    Private m_CalibrationDefaults As Byte()
    ''' <summary>
    ''' No control holds the bytes below ADDR_SETTINGS (identity, date, password), so FormToImage
    ''' copies them from here.
    ''' </summary>
    Private m_Image As Byte()
    ''' <summary>
    ''' The image of the form's state at start-up; the 新建 command reloads it.
    ''' </summary>
    Private m_Initial As Byte()
    ''' <summary>
    ''' Stays False while Form1_Load sets controls, so change handlers don't act before the tables
    ''' and the image exist.
    ''' </summary>
    Private m_Loaded As Boolean

    'Side keys: every function the radio knows (name, code), and each key's list of codes.
    Private m_KeyFunctions As New List(Of String)
    ''' <summary>
    ''' For each side-key combo, the function codes in item order: item i shows
    ''' m_KeyFunctions(list(i)), and the code is an index into m_KeyFunctions.
    ''' </summary>
    Private m_KeyLists As New Dictionary(Of ComboBox, List(Of Integer))

    '---------------------------------------------------------------------------
    ' Start-up
    '---------------------------------------------------------------------------
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The full function list comes from the first side-key combo's designer items, so an
        ' item's index becomes its code; this must run before LoadConfig can replace those items.
        For Each name As String In ComboBox侧键1短按.Items
            m_KeyFunctions.Add(name)
        Next
        For Each cb As ComboBox In KeyCombos()
            ' Until the configuration says otherwise, each key offers every function in code
            ' order: 0, 1, 2 and so on.
            m_KeyLists(cb) = Enumerable.Range(0, cb.Items.Count).ToList()
        Next
        For i As Integer = 0 To m_KeyFunctions.Count - 1
            ' DataGridView4's row index equals the function code; Button_增加 relies on this.
            DataGridView4.Rows.Add(m_KeyFunctions(i), i)
        Next
        ' Runs before the channel rows, the tables and m_Initial are made, so the channel count,
        ' limits and options from the file shape all of them.
        LoadConfig(ConfigPath())

        For Each port As String In SerialPort.GetPortNames()
            COMToolStripMenuItem.Items.Add(port)
        Next
        If COMToolStripMenuItem.Items.Count > 0 Then COMToolStripMenuItem.SelectedIndex = 0
        ToolStripStatusLabel端口.Text = COMToolStripMenuItem.Text
        OpenFileDialog1.Filter = "频率文件 (*.dat)|*.dat|所有文件 (*.*)|*.*"
        SaveFileDialog1.Filter = OpenFileDialog1.Filter

        ' The channel count is read only here, so ImageLength, and the file size OpenImageFile
        ' accepts, stay fixed while the form is open.
        DataGridView1.Rows.Add(CInt(NumericUpDown_信道总数.Value))
        For Each row As DataGridViewRow In DataGridView1.Rows
            row.HeaderCell.Value = (row.Index + 1).ToString()
        Next
        DataGridView2.Rows.Add(DTMF_ROWS)
        ' Gives every combo index 0 before m_Initial is built; otherwise an unselected combo would
        ' be stored as &HFF.
        SelectFirstItems(Me)
        ShowFrequencyRange()

        ' The order of these containers, and of the controls inside them, fixes every address;
        ' inserting or reordering a control shifts all later fields and breaks existing files and
        ' radio contents.
        m_Settings = BuildTable(ADDR_SETTINGS, TabPage2, TabPage9, TabPage10, TabPage8, GroupBoxDTMF)
        If m_Settings.Count > 0 AndAlso m_Settings.Last().Address + m_Settings.Last().Length > ADDR_DTMF Then
            Throw New InvalidOperationException("settings overrun the DTMF list")
        End If
        m_Calibration = BuildTable(ADDR_CALIBRATION, GroupBox7, GroupBox5, GroupBox9)
        ' For example, 3 combos, 2 check boxes and 4 numeric boxes give 3 + 2 + 8 = 13 bytes.
        m_CalibrationLength = m_Calibration.Sum(Function(f) f.Length)
        m_CalibrationDefaults = CalibrationToBytes()
        ' The calibration controls stay disabled until EnterDebug succeeds.
        SetDebugEnabled(False)
        ' Called directly because the check-box handlers were skipped while m_Loaded was False.
        ApplyOptions()

        ' A first all-&HFF image, because FormToImage copies its identity bytes from m_Image; the
        ' identity area therefore starts as &HFF, which GetText reads as empty.
        m_Image = Enumerable.Repeat(CByte(&HFF), ImageLength()).ToArray()
        m_Initial = FormToImage()
        ' A separate copy, so that edits to m_Image (such as ChangePassword) never change
        ' m_Initial.
        m_Image = CType(m_Initial.Clone(), Byte())
        m_Loaded = True
    End Sub

    ''' <summary>
    ''' Recurses into every control that has children, except combos themselves, and leaves alone
    ''' any combo that already has a selection.
    ''' </summary>
    Private Sub SelectFirstItems(ByVal parent As Control)
        For Each c As Control In parent.Controls
            Dim cb As ComboBox = TryCast(c, ComboBox)
            If cb IsNot Nothing Then
                If cb.SelectedIndex < 0 AndAlso cb.Items.Count > 0 Then cb.SelectedIndex = 0
            ElseIf c.HasChildren Then
                SelectFirstItems(c)
            End If
        Next
    End Sub

    Private Sub ShowFrequencyRange()
        ' The limits are in the same 10 Hz units as channel frequencies; for example, 40000000 is
        ' shown as 400.00000.
        ToolStripStatusLabel频率范围.Text = FormatFrequency(CInt(NumericUpDown_最小频率.Value)) & "-" & _
            FormatFrequency(CInt(NumericUpDown_最大频率.Value)) & "MHz"
    End Sub

    Private Sub NumericUpDown_频率_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_最小频率.ValueChanged, NumericUpDown_最大频率.ValueChanged
        ' Skips the changes raised while LoadConfig sets the limits; Form1_Load shows the range
        ' once those are done.
        If m_Loaded Then ShowFrequencyRange()
    End Sub

    Private Sub COMToolStripMenuItem_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COMToolStripMenuItem.SelectedIndexChanged, COMToolStripMenuItem.TextChanged
        ToolStripStatusLabel端口.Text = COMToolStripMenuItem.Text
    End Sub

    '---------------------------------------------------------------------------
    ' The memory image: one table of controls, one pair of routines
    '---------------------------------------------------------------------------
    Friend Function ImageLength() As Integer
        ' For example, 200 rows give &H600 + 200 * 64 = 1536 + 12800 = 14336 bytes.
        Return ADDR_CHANNELS + DataGridView1.Rows.Count * CHANNEL_SIZE
    End Function

    ''' <summary>
    ''' The address is passed ByRef through AddFields, so each container continues right where the
    ''' previous one ended.
    ''' </summary>
    Private Function BuildTable(ByVal address As Integer, ByVal ParamArray containers() As Control) As List(Of Field)
        Dim table As New List(Of Field)
        For Each container As Control In containers
            AddFields(container, table, address)
        Next
        Return table
    End Function

    ''' <summary>
    ''' Depth-first, in controls-collection order; only GroupBox and TabPage are entered, so fields
    ''' inside any other container get no address.
    ''' </summary>
    Private Sub AddFields(ByVal parent As Control, ByVal table As List(Of Field), ByRef address As Integer)
        For Each c As Control In parent.Controls
            ' The two password boxes are not image fields; the password reaches the image only
            ' through ChangePassword.
            If c Is TextBox写频密码 OrElse c Is TextBox写频新密码 Then Continue For
            If TypeOf c Is ComboBox OrElse TypeOf c Is CheckBox OrElse TypeOf c Is NumericUpDown OrElse TypeOf c Is TextBox Then
                Dim length As Integer = 1
                If TypeOf c Is TextBox Then length = TEXT_LENGTH
                If TypeOf c Is NumericUpDown Then length = 2
                table.Add(New Field With {.Control = c, .Address = address, .Length = length})
                ' A combo or check box takes 1 byte, a NumericUpDown 2 bytes and a TextBox 16
                ' bytes.
                address += length
            ElseIf TypeOf c Is GroupBox OrElse TypeOf c Is TabPage Then
                AddFields(c, table, address)
            End If
        Next
    End Sub

    ''' <summary>
    ''' The settings use base 0 against the full image, while calibration uses base
    ''' ADDR_CALIBRATION, so that index 0 of its buffer is the first calibration byte.
    ''' </summary>
    Private Sub ControlsToBytes(ByVal table As List(Of Field), ByVal buffer() As Byte, ByVal base As Integer)
        For Each f As Field In table
            Dim a As Integer = f.Address - base
            If TypeOf f.Control Is ComboBox Then
                Dim code As Integer = ComboCode(CType(f.Control, ComboBox))
                ' With no selection ComboCode gives -1, which is stored as &HFF; BytesToControls
                ' maps &HFF back to no selection.
                buffer(a) = CByte(If(code < 0, &HFF, code))
            ElseIf TypeOf f.Control Is CheckBox Then
                buffer(a) = CByte(If(CType(f.Control, CheckBox).Checked, 1, 0))
            ElseIf TypeOf f.Control Is NumericUpDown Then
                ' CInt rounds the value, and PutWord stores its low 16 bits, low byte first.
                PutWord(buffer, a, CInt(CType(f.Control, NumericUpDown).Value))
            Else
                ' Enabled state plays no part, so disabled or hidden option controls are still
                ' written with their current values.
                PutText(buffer, a, f.Length, f.Control.Text)
            End If
        Next
    End Sub

    Private Sub BytesToControls(ByVal table As List(Of Field), ByVal buffer() As Byte, ByVal base As Integer)
        For Each f As Field In table
            Dim a As Integer = f.Address - base
            If TypeOf f.Control Is ComboBox Then
                SetComboCode(CType(f.Control, ComboBox), If(buffer(a) = &HFF, -1, buffer(a)))
            ElseIf TypeOf f.Control Is CheckBox Then
                ' Only the value 1 counts as checked, so erased memory (&HFF) reads as unchecked.
                CType(f.Control, CheckBox).Checked = (buffer(a) = 1)
            ElseIf TypeOf f.Control Is NumericUpDown Then
                Dim n As NumericUpDown = CType(f.Control, NumericUpDown)
                ' The word is read as 0..65535 and clamped to the control's range, so that bytes
                ' such as &HFFFF don't make the Value setter throw.
                n.Value = Math.Max(n.Minimum, Math.Min(n.Maximum, GetWord(buffer, a)))
            Else
                f.Control.Text = GetText(buffer, a, f.Length)
            End If
        Next
    End Sub

    Friend Function FormToImage() As Byte()
        ' Commits cells still being edited, so that text typed but not yet confirmed is included.
        DataGridView1.EndEdit()
        DataGridView2.EndEdit()
        ' Starting from &HFF leaves every byte that no field covers erased: the gap before
        ' ADDR_DTMF, the unused tail of each record and the whole record of an empty channel.
        Dim image() As Byte = Enumerable.Repeat(CByte(&HFF), ImageLength()).ToArray()
        Array.Copy(m_Image, image, ADDR_SETTINGS)
        ControlsToBytes(m_Settings, image, 0)
        For i As Integer = 0 To DTMF_ROWS - 1
            ' Each row takes 32 bytes; for example, row 3 starts at &H400 + 3 * 32 = &H460, with
            ' the alias first and then the code.
            Dim a As Integer = ADDR_DTMF + i * (DTMF_ALIAS_LENGTH + DTMF_CODE_LENGTH)
            PutText(image, a, DTMF_ALIAS_LENGTH, CellText(DataGridView2.Rows(i).Cells(Column别名.Index)))
            PutText(image, a + DTMF_ALIAS_LENGTH, DTMF_CODE_LENGTH, CellText(DataGridView2.Rows(i).Cells(ColumnDTMF码.Index)))
        Next
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' For example, row 2 starts at &H600 + 2 * 64 = &H680.
            ChannelToBytes(row, image, ADDR_CHANNELS + row.Index * CHANNEL_SIZE)
        Next
        Return image
    End Function

    Friend Sub ImageToForm(ByVal image() As Byte)
        ' A clone, so that ChangePassword's edits to m_Image never change the caller's array, such
        ' as m_Initial.
        m_Image = CType(image.Clone(), Byte())
        ' ShowIdentity reads m_Image, so it must come after the assignment above.
        ShowIdentity()
        BytesToControls(m_Settings, image, 0)
        For i As Integer = 0 To DTMF_ROWS - 1
            Dim a As Integer = ADDR_DTMF + i * (DTMF_ALIAS_LENGTH + DTMF_CODE_LENGTH)
            DataGridView2.Rows(i).Cells(Column别名.Index).Value = GetText(image, a, DTMF_ALIAS_LENGTH)
            DataGridView2.Rows(i).Cells(ColumnDTMF码.Index).Value = GetText(image, a + DTMF_ALIAS_LENGTH, DTMF_CODE_LENGTH)
        Next
        For Each row As DataGridViewRow In DataGridView1.Rows
            BytesToChannel(image, ADDR_CHANNELS + row.Index * CHANNEL_SIZE, row)
        Next
    End Sub

    Private Sub ShowIdentity()
        Dim model As String = GetText(m_Image, ADDR_MODEL, IDENTITY_LENGTH)
        ' The model is selected only when its text matches a list item exactly; otherwise the
        ' current selection stays.
        If ComboBox机型.Items.Contains(model) Then ComboBox机型.SelectedItem = model
        TextBox软件版本.Text = GetText(m_Image, ADDR_VERSION, IDENTITY_LENGTH)
        TextBox14.Text = GetText(m_Image, ADDR_SERIAL, IDENTITY_LENGTH)
        TextBox最后编程日期.Text = GetText(m_Image, ADDR_DATE, DATE_LENGTH)
        ToolStripStatusLabel版本.Text = TextBox软件版本.Text
        ToolStripStatusLabel序列号.Text = TextBox14.Text
        ToolStripStatusLabel最后编程日期.Text = TextBox最后编程日期.Text
    End Sub

    'A channel record: receive and transmit frequency (10 Hz), each combo column's index, the name.
    Private Sub ChannelToBytes(ByVal row As DataGridViewRow, ByVal image() As Byte, ByVal a As Integer)
        Dim rx As String = CellText(row.Cells(Column接收频率.Index))
        ' An empty receive frequency leaves the whole record at &HFF, and the row's other cells
        ' are not saved; BytesToChannel sees it as empty because the first four bytes then read as
        ' -1.
        If rx = "" Then Return
        ' For example, "438.5" becomes 43850000; BitConverter stores it in the host's byte order.
        PutLong(image, a, ParseFrequency(rx))
        Dim tx As String = CellText(row.Cells(Column发射频率.Index))
        ' An empty transmit cell stores the receive frequency a second time.
        PutLong(image, a + 4, If(tx = "", ParseFrequency(rx), ParseFrequency(tx)))
        Dim p As Integer = a + 8
        ' The combo columns follow the grid's column order with 2 bytes each; a value that is
        ' missing or not in the column's items is stored as &HFFFF.
        For Each column As DataGridViewComboBoxColumn In DataGridView1.Columns.OfType(Of DataGridViewComboBoxColumn)()
            Dim index As Integer = column.Items.IndexOf(row.Cells(column.Index).Value)
            PutWord(image, p, If(index < 0, &HFFFF, index))
            p += 2
        Next
        ' The name comes right after the last combo word, so its offset depends on how many combo
        ' columns there are.
        PutText(image, p, CHANNEL_NAME_LENGTH, CellText(row.Cells(Column信道名称.Index)))
    End Sub

    Private Sub BytesToChannel(ByVal image() As Byte, ByVal a As Integer, ByVal row As DataGridViewRow)
        ' All four bytes &HFF read as -1, and that marks an empty channel.
        Dim empty As Boolean = GetLong(image, a) = -1
        row.Cells(Column接收频率.Index).Value = If(empty, Nothing, FormatFrequency(GetLong(image, a)))
        row.Cells(Column发射频率.Index).Value = If(empty, Nothing, FormatFrequency(GetLong(image, a + 4)))
        Dim p As Integer = a + 8
        For Each column As DataGridViewComboBoxColumn In DataGridView1.Columns.OfType(Of DataGridViewComboBoxColumn)()
            Dim index As Integer = GetWord(image, p)
            ' An index past the items, &HFFFF included, leaves the cell empty rather than
            ' throwing.
            row.Cells(column.Index).Value = If(empty OrElse index >= column.Items.Count, Nothing, column.Items(index))
            p += 2
        Next
        row.Cells(Column信道名称.Index).Value = If(empty, Nothing, GetText(image, p, CHANNEL_NAME_LENGTH))
    End Sub

    Private Shared Function CellText(ByVal cell As DataGridViewCell) As String
        ' An empty cell gives "", which ChannelToBytes and FrequencyError treat as no value.
        Return If(cell.Value Is Nothing, "", cell.Value.ToString())
    End Function

    Private Shared Sub PutWord(ByVal buffer() As Byte, ByVal a As Integer, ByVal value As Integer)
        ' Low byte first: for example, 1000 (&H3E8) becomes E8 03.
        buffer(a) = CByte(value And &HFF)
        buffer(a + 1) = CByte((value >> 8) And &HFF)
    End Sub

    Private Shared Function GetWord(ByVal buffer() As Byte, ByVal a As Integer) As Integer
        ' Always 0..65535, because both bytes are read unsigned.
        Return buffer(a) Or (CInt(buffer(a + 1)) << 8)
    End Function

    Private Shared Sub PutLong(ByVal buffer() As Byte, ByVal a As Integer, ByVal value As Integer)
        Array.Copy(BitConverter.GetBytes(value), 0, buffer, a, 4)
    End Sub

    Private Shared Function GetLong(ByVal buffer() As Byte, ByVal a As Integer) As Integer
        Return BitConverter.ToInt32(buffer, a)
    End Function

    'Text in a fixed-length field (code page 936), padded with &HFF.
    Friend Shared Sub PutText(ByVal buffer() As Byte, ByVal a As Integer, ByVal length As Integer, ByVal text As String)
        ' A character is never split: if its bytes would pass the field end, it and everything
        ' after it are dropped. For example, with 15 bytes used and a two-byte character next,
        ' byte 15 becomes &HFF.
        Dim p As Integer = 0
        For Each ch As Char In text
            Dim bytes() As Byte = Gbk.GetBytes(ch.ToString())
            If p + bytes.Length > length Then Exit For
            Array.Copy(bytes, 0, buffer, a + p, bytes.Length)
            p += bytes.Length
        Next
        ' The rest of the field is padded with &HFF, so shorter text never leaves old bytes
        ' behind.
        For i As Integer = p To length - 1
            buffer(a + i) = &HFF
        Next
    End Sub

    Friend Shared Function GetText(ByVal buffer() As Byte, ByVal a As Integer, ByVal length As Integer) As String
        Dim n As Integer = 0
        ' Stops at the first &HFF or 0, or after length bytes; a field filled to its end has no
        ' terminator.
        While n < length AndAlso buffer(a + n) <> &HFF AndAlso buffer(a + n) <> 0
            n += 1
        End While
        Return Gbk.GetString(buffer, a, n)
    End Function

    '---------------------------------------------------------------------------
    ' 新建 / 打开 / 保存 / 退出 / 关于
    '---------------------------------------------------------------------------
    Private Sub 新建_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新建NToolStripMenuItem.Click, ToolStripButton1.Click
        ' Restores the start-up image, identity area included, which shows the identity fields
        ' empty.
        ImageToForm(m_Initial)
    End Sub

    Private Sub 打开_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打开OToolStripMenuItem.Click, ToolStripButton2.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Return
        Dim problem As String = OpenImageFile(OpenFileDialog1.FileName)
        If problem IsNot Nothing Then MsgBox(problem, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub 保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存SToolStripMenuItem.Click, ToolStripButton3.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then SaveImageFile(SaveFileDialog1.FileName)
    End Sub

    'Returns Nothing when the file was read, else why it was refused.
    Friend Function OpenImageFile(ByVal path As String) As String
        Dim data() As Byte = File.ReadAllBytes(path)
        ' Only a file of exactly the current image length is accepted; it is the raw image, with
        ' no header.
        If data.Length <> ImageLength() Then
            Return String.Format("文件长度为 {0} 字节，应为 {1} 字节，未打开。", data.Length, ImageLength())
        End If
        ImageToForm(data)
        Return Nothing
    End Function

    Friend Sub SaveImageFile(ByVal path As String)
        File.WriteAllBytes(path, FormToImage())
    End Sub

    Private Sub 退出XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出XToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub 关于TCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关于TCToolStripMenuItem.Click
        MsgBox(My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString(), MsgBoxStyle.Information, 关于TCToolStripMenuItem.Text)
    End Sub

    '---------------------------------------------------------------------------
    ' Channel editing
    '---------------------------------------------------------------------------
    Friend Shared Function FormatFrequency(ByVal value As Integer) As String
        ' For example, 43850000 / 100000 = 438.5, which is shown as "438.50000".
        Return (value / 100000D).ToString("0.00000", Invariant)
    End Function

    Private Shared Function ParseFrequency(ByVal text As String) As Integer
        ' The MHz text is scaled to 10 Hz units; more than five decimals are rounded away by
        ' Decimal.Round.
        Return CInt(Decimal.Round(Decimal.Parse(text, Globalization.NumberStyles.Number, Invariant) * 100000D))
    End Function

    'Returns Nothing when the text is an allowed frequency (or empty), else the reason.
    Friend Function FrequencyError(ByVal text As String) As String
        If text = "" Then Return Nothing
        Dim mhz As Decimal
        If Not Decimal.TryParse(text, Globalization.NumberStyles.Number, Invariant, mhz) Then
            Return "「" & text & "」不是频率，请输入如 400.12500 的 MHz 数值。"
        End If
        ' Compared in 10 Hz units, the same units the limit boxes hold; for example, with limits
        ' 40000000..48000000, "470" gives 47000000 and is accepted.
        Dim value As Decimal = Decimal.Round(mhz * 100000D)
        If value < NumericUpDown_最小频率.Value OrElse value > NumericUpDown_最大频率.Value Then
            Return "频率 " & text & " 超出范围 " & ToolStripStatusLabel频率范围.Text & "。"
        End If
        Return Nothing
    End Function

    Private Sub DataGridView1_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        If e.ColumnIndex <> Column接收频率.Index AndAlso e.ColumnIndex <> Column发射频率.Index Then Return
        Dim problem As String = FrequencyError(CStr(If(e.FormattedValue, "")).Trim())
        If problem Is Nothing Then Return
        ' Cancelling keeps the focus in the cell; the edit box is reset to the committed value, so
        ' the bad text does not stay visible.
        e.Cancel = True
        If DataGridView1.EditingControl IsNot Nothing Then
            DataGridView1.EditingControl.Text = CellText(DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex))
        End If
        MsgBox(problem, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        If e.ColumnIndex <> Column接收频率.Index AndAlso e.ColumnIndex <> Column发射频率.Index Then Return
        Dim cell As DataGridViewCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
        Dim text As String = CellText(cell).Trim()
        ' Normalises accepted text to five decimals, for example "438.5" to "438.50000", and turns
        ' blank text into Nothing.
        If FrequencyError(text) Is Nothing Then cell.Value = If(text = "", Nothing, FormatFrequency(ParseFrequency(text)))
    End Sub

    '---------------------------------------------------------------------------
    ' The link: 读频, 写频 and the password
    '---------------------------------------------------------------------------
    'Opens the chosen port, shakes hands, runs the work and ends the session; the port is
    'closed in every case. Returns Nothing on success, else what went wrong.
    Private Function RunSession(ByVal work As Action) As String
        Try
            ' The toolstrip text is used, so a port name typed by hand works too.
            SerialPort1.PortName = COMToolStripMenuItem.Text
            ' Both directions end lines with CR: Ask appends it, and ReadLine waits for it.
            SerialPort1.NewLine = vbCr
            ' An infinite timeout is replaced by one second, so a silent radio raises
            ' TimeoutException, which Ask turns into a LinkException.
            If SerialPort1.ReadTimeout = SerialPort.InfiniteTimeout Then SerialPort1.ReadTimeout = 1000
            SerialPort1.Open()
        Catch ex As Exception
            Return "无法打开端口 " & COMToolStripMenuItem.Text & "：" & ex.Message
        End Try
        Try
            ' Drops stale input so that the first line read is the reply to the handshake.
            SerialPort1.DiscardInBuffer()
            ' The handshake string comes from the configuration, and the radio must answer "OK".
            Expect(TextBox_握手字符串.Text, "握手")
            work()
            ' "E" is sent only after the work succeeds; on an exception the port is just closed,
            ' so any work that must end the session itself sends "E" before throwing.
            Expect("E", "结束通信")
            Return Nothing
        Catch ex As LinkException
            Return ex.Message
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is InvalidOperationException
            Return "通信错误：" & ex.Message
        Finally
            SerialPort1.Close()
        End Try
    End Function

    Private Function Ask(ByVal command As String, ByVal stepName As String) As String
        SerialPort1.Write(command & vbCr)
        Try
            ' Trimming removes surrounding whitespace, such as a line feed after the CR.
            Return SerialPort1.ReadLine().Trim()
        Catch ex As TimeoutException
            Throw New LinkException(stepName & "：对讲机无应答。")
        End Try
    End Function

    Private Sub Expect(ByVal command As String, ByVal stepName As String)
        Dim answer As String = Ask(command, stepName)
        If answer <> "OK" Then Throw New LinkException(stepName & "：对讲机应答错误（" & answer & "）。")
    End Sub

    Private Function ReadBytes(ByVal address As Integer, ByVal count As Integer, ByVal stepName As String) As Byte()
        Dim data(count - 1) As Byte
        ' For example, 100 bytes from address 0 take "R 0000 40" and then "R 0040 24"; each reply
        ' must be exactly 2n hex digits.
        For p As Integer = 0 To count - 1 Step BLOCK_LENGTH
            Dim n As Integer = Math.Min(BLOCK_LENGTH, count - p)
            Dim answer As String = Ask(String.Format("R {0:X4} {1:X2}", address + p, n), stepName)
            If answer.Length <> 2 * n OrElse Not answer.All(AddressOf Uri.IsHexDigit) Then
                Throw New LinkException(stepName & "：对讲机应答错误（" & answer & "）。")
            End If
            For i As Integer = 0 To n - 1
                ' Each pair of hex digits becomes one byte, in order.
                data(p + i) = Convert.ToByte(answer.Substring(2 * i, 2), 16)
            Next
        Next
        Return data
    End Function

    Private Sub WriteBytes(ByVal address As Integer, ByVal data() As Byte, ByVal offset As Integer, ByVal count As Integer, ByVal stepName As String)
        For p As Integer = 0 To count - 1 Step BLOCK_LENGTH
            Dim n As Integer = Math.Min(BLOCK_LENGTH, count - p)
            ' Sends, for example, "W 0040 " followed by 2n uppercase hex digits with the dashes of
            ' BitConverter.ToString removed; each block must be answered "OK".
            Expect(String.Format("W {0:X4} ", address + p) & BitConverter.ToString(data, offset + p, n).Replace("-", ""), stepName)
        Next
    End Sub

    Private Function PasswordAccepted(ByVal radioPassword As String) As Boolean
        ' An empty stored password lets anyone write; otherwise the entry must match it, or match
        ' a non-empty TextBox_万能密码 taken from the configuration.
        Return radioPassword = "" OrElse TextBox写频密码.Text = radioPassword OrElse _
            (TextBox_万能密码.Text <> "" AndAlso TextBox写频密码.Text = TextBox_万能密码.Text)
    End Function

    Friend Function ReadRadio() As String
        ' Reads the whole image from address 0, identity included; its length follows the number
        ' of channel rows.
        Return RunSession(Sub() ImageToForm(ReadBytes(0, ImageLength(), "读频")))
    End Function

    Friend Function WriteRadio() As String
        Return RunSession(Sub()
                              ' Only the first ADDR_SETTINGS bytes are read, to check the radio's
                              ' password before anything is written.
                              Dim identity() As Byte = ReadBytes(0, ADDR_SETTINGS, "读取写频密码")
                              If Not PasswordAccepted(GetText(identity, ADDR_PASSWORD, PASSWORD_LENGTH)) Then
                                  ' The session is ended here because RunSession skips its own "E"
                                  ' once an exception is thrown.
                                  Expect("E", "结束通信")
                                  Throw New LinkException("写频密码错误，未写入。")
                              End If
                              Dim image() As Byte = FormToImage()
                              ' Writing starts at ADDR_DATE, so the radio's model, version and
                              ' serial are never sent; copying them in makes m_Image and the
                              ' display match the radio.
                              Array.Copy(identity, image, ADDR_DATE)
                              ' The eight characters yyyyMMdd fill DATE_LENGTH exactly.
                              PutText(image, ADDR_DATE, DATE_LENGTH, Date.Today.ToString("yyyyMMdd", Invariant))
                              ' Sends the date and the password (16 bytes); the password comes
                              ' from m_Image through FormToImage, so a ChangePassword result
                              ' reaches the radio here.
                              WriteBytes(ADDR_DATE, image, ADDR_DATE, ADDR_SETTINGS - ADDR_DATE, "写频")
                              ' Then everything from the settings to the end of the channels.
                              WriteBytes(ADDR_SETTINGS, image, ADDR_SETTINGS, image.Length - ADDR_SETTINGS, "写频")
                              m_Image = image
                              ShowIdentity()
                          End Sub)
    End Function

    Private Sub 读频_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 读频RToolStripMenuItem.Click, ToolStripButton5.Click
        ReportLink(ReadRadio(), "读频完成。")
    End Sub

    Private Sub 写频_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 写频WToolStripMenuItem.Click, ToolStripButton4.Click
        ReportLink(WriteRadio(), "写频完成。")
    End Sub

    Private Sub ReportLink(ByVal problem As String, ByVal done As String)
        If problem Is Nothing Then
            MsgBox(done, MsgBoxStyle.Information)
        Else
            MsgBox(problem, MsgBoxStyle.Exclamation)
        End If
    End Sub

    'The image's write password becomes the new one when the old one is given; 写频 takes it to the radio.
    Friend Function ChangePassword() As Boolean
        ' The check uses the password held in m_Image, from the last read, open or write, not the
        ' one on the radio.
        If Not PasswordAccepted(GetText(m_Image, ADDR_PASSWORD, PASSWORD_LENGTH)) Then Return False
        ' The new password is cut or padded to 8 bytes; an empty one leaves all &HFF, which reads
        ' as "", so PasswordAccepted then lets anyone write.
        PutText(m_Image, ADDR_PASSWORD, PASSWORD_LENGTH, TextBox写频新密码.Text)
        Return True
    End Function

    Private Sub Button修改_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button修改.Click
        If ChangePassword() Then
            MsgBox("密码已修改，写频后生效。", MsgBoxStyle.Information)
        Else
            MsgBox("写频密码错误，密码未修改。", MsgBoxStyle.Exclamation)
        End If
    End Sub

    '---------------------------------------------------------------------------
    ' Debug (calibration)
    '---------------------------------------------------------------------------
    Friend Function CalibrationToBytes() As Byte()
        ' Index 0 of this buffer is address ADDR_CALIBRATION.
        Dim data(m_CalibrationLength - 1) As Byte
        ControlsToBytes(m_Calibration, data, ADDR_CALIBRATION)
        Return data
    End Function

    Private Sub SetDebugEnabled(ByVal enabled As Boolean)
        GroupBox7.Enabled = enabled
        GroupBox5.Enabled = enabled
        GroupBox9.Enabled = enabled
    End Sub

    Friend Function EnterDebug(ByVal password As String) As String
        Dim problem As String = RunSession(Sub()
                                               ' The password goes as "D <password>"; any reply
                                               ' other than "OK" keeps the calibration controls
                                               ' disabled.
                                               If Ask("D " & password, "调试密码") <> "OK" Then Throw New LinkException("调试密码错误。")
                                           End Sub)
        If problem Is Nothing Then SetDebugEnabled(True)
        Return problem
    End Function

    Friend Function ReadCalibration() As String
        ' Values go straight into the calibration controls; m_Image is not touched.
        Return RunSession(Sub() BytesToControls(m_Calibration, ReadBytes(ADDR_CALIBRATION, m_CalibrationLength, "参数读频"), ADDR_CALIBRATION))
    End Function

    Friend Function WriteCalibration() As String
        Return RunSession(Sub() WriteBytes(ADDR_CALIBRATION, CalibrationToBytes(), 0, m_CalibrationLength, "参数写频"))
    End Function

    Friend Function StartDebug() As String
        Return RunSession(Sub() Expect("T", "启动调试"))
    End Function

    Friend Function LeaveDebug() As String
        Dim problem As String = RunSession(Sub() Expect("X", "退出调试"))
        ' Disables the controls whether or not the session succeeded.
        SetDebugEnabled(False)
        Return problem
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ReportLink(EnterDebug(TextBox密码.Text), "已进入调试模式。")
    End Sub

    Private Sub ButtonDebugMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDebugMode.Click
        ReportLink(EnterDebug(TextBoxDebugParrword.Text), "已进入调试模式。")
    End Sub

    Private Sub Button参数读频_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button参数读频.Click
        ReportLink(ReadCalibration(), "参数读频完成。")
    End Sub

    Private Sub Button参数写频_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button参数写频.Click, ButtonAll_Write.Click
        ReportLink(WriteCalibration(), "参数写频完成。")
    End Sub

    Private Sub Button启动调试_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button启动调试.Click
        ReportLink(StartDebug(), "已启动调试。")
    End Sub

    Private Sub Button退出调试_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button退出调试.Click
        ReportLink(LeaveDebug(), "已退出调试模式。")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Restores the values captured at load on the form only; they reach the radio only through
        ' WriteCalibration.
        BytesToControls(m_Calibration, m_CalibrationDefaults, ADDR_CALIBRATION)
    End Sub

    '---------------------------------------------------------------------------
    ' Configuration (TabPage11)
    '---------------------------------------------------------------------------
    Private Function KeyCombos() As ComboBox()
        ' This order matches the index of ComboBox_侧键配置选择, which SelectedKey relies on.
        Return New ComboBox() {ComboBox侧键1短按, ComboBox侧键1长按, ComboBox侧键2短按, ComboBox侧键2长按}
    End Function

    'Each check box of GroupBox21 and the setting it makes available.
    Private Function OptionTargets() As Dictionary(Of CheckBox, Object)
        ' Values are controls, except Column发射功率, a grid column that ApplyOptions handles
        ' separately.
        Return New Dictionary(Of CheckBox, Object) From {
            {CheckBox_省电模式, ComboBox_省电模式}, {CheckBox_PTTID发射结束码, TextBox发射结束码},
            {CheckBox_PTTID发射开始码, TextBox发射开始码}, {CheckBox_侧键2长按, ComboBox侧键2长按},
            {CheckBox_侧键2短按, ComboBox侧键2短按}, {CheckBox_侧键1长按, ComboBox侧键1长按},
            {CheckBox_侧键1短按, ComboBox侧键1短按}, {CheckBox_开机显示, ComboBox_开机显示},
            {CheckBox_PTTID延时, ComboBox_PTTID延时}, {CheckBox_特殊亚音选组, ComboBox_特殊亚音选组},
            {CheckBox_尾音消除, ComboBox尾音消除}, {CheckBox_发射结束提示音, CheckBoxRoger},
            {CheckBox_PTTID, ComboBoxPTT_ID_MODE}, {CheckBox_功率标志, Column发射功率}}
    End Function

    'The label that stands on the left of a control, on its line.
    Private Shared Function LabelOf(ByVal c As Control) As Label
        ' Picks labels within 6 pixels vertically whose right edge is left of the control, and
        ' takes the nearest one; gives Nothing if there is none.
        Return c.Parent.Controls.OfType(Of Label)().Where(Function(l) Math.Abs(l.Top - c.Top) <= 6 AndAlso l.Right <= c.Left). _
            OrderByDescending(Function(l) l.Left).FirstOrDefault()
    End Function

    Private Sub ApplyOptions()
        ' An option that is unchecked disables its setting; it is hidden as well only when
        ' CheckBox_设置选项隐藏 is checked, and otherwise it stays visible but disabled.
        Dim hide As Boolean = CheckBox_设置选项隐藏.Checked
        For Each pair As KeyValuePair(Of CheckBox, Object) In OptionTargets()
            Dim available As Boolean = pair.Key.Checked
            Dim column As DataGridViewColumn = TryCast(pair.Value, DataGridViewColumn)
            If column IsNot Nothing Then
                column.Visible = available OrElse Not hide
                ' A grid column cannot be disabled, so it is made read-only instead.
                column.ReadOnly = Not available
                Continue For
            End If
            Dim c As Control = CType(pair.Value, Control)
            Dim caption As Label = LabelOf(c)
            For Each part As Control In New Control() {c, caption}
                If part Is Nothing Then Continue For
                part.Visible = available OrElse Not hide
                part.Enabled = available
            Next
        Next
    End Sub

    Private Sub Options_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_设置选项隐藏.CheckedChanged, _
            CheckBox_省电模式.CheckedChanged, CheckBox_PTTID发射结束码.CheckedChanged, CheckBox_PTTID发射开始码.CheckedChanged, _
            CheckBox_侧键2长按.CheckedChanged, CheckBox_侧键2短按.CheckedChanged, CheckBox_侧键1长按.CheckedChanged, _
            CheckBox_侧键1短按.CheckedChanged, CheckBox_开机显示.CheckedChanged, CheckBox_PTTID延时.CheckedChanged, _
            CheckBox_特殊亚音选组.CheckedChanged, CheckBox_尾音消除.CheckedChanged, CheckBox_发射结束提示音.CheckedChanged, _
            CheckBox_PTTID.CheckedChanged, CheckBox_功率标志.CheckedChanged
        If m_Loaded Then ApplyOptions()
    End Sub

    Friend Shared Function ConfigPath() As String
        ' SaveConfig writes the file here and LoadConfig reads it from here.
        Return Path.Combine(Path.GetDirectoryName(GetType(Form1).Assembly.Location), CONFIG_FILE)
    End Function

    Friend Sub SaveConfig(ByVal path As String)
        ' key=value lines in UTF-8, with numbers written in the invariant culture.
        Dim lines As New List(Of String) From {
            "信道总数=" & NumericUpDown_信道总数.Value.ToString(Invariant),
            "最小频率=" & NumericUpDown_最小频率.Value.ToString(Invariant),
            "最大频率=" & NumericUpDown_最大频率.Value.ToString(Invariant),
            "握手字符串=" & TextBox_握手字符串.Text,
            "万能密码=" & TextBox_万能密码.Text,
            CheckBox_设置选项隐藏.Name & "=" & If(CheckBox_设置选项隐藏.Checked, "1", "0")}
        For Each box As CheckBox In OptionTargets().Keys
            lines.Add(box.Name & "=" & If(box.Checked, "1", "0"))
        Next
        For Each cb As ComboBox In KeyCombos()
            ' Each key's list is saved as comma-separated codes, for example "0,3,5".
            lines.Add(cb.Name & "=" & String.Join(",", m_KeyLists(cb)))
        Next
        File.WriteAllLines(path, lines.ToArray(), System.Text.Encoding.UTF8)
    End Sub

    Private Sub LoadConfig(ByVal path As String)
        ' With no file, the designer values stay in effect.
        If Not File.Exists(path) Then Return
        Dim values As New Dictionary(Of String, String)
        For Each line As String In File.ReadAllLines(path, System.Text.Encoding.UTF8)
            Dim i As Integer = line.IndexOf("="c)
            ' Lines without '=' or starting with '=' are ignored; a later duplicate key wins, and
            ' a value may itself contain '='.
            If i > 0 Then values(line.Substring(0, i)) = line.Substring(i + 1)
        Next
        Dim value As String = Nothing
        ' An unparsable number, or one outside the control's Minimum..Maximum, makes this throw
        ' during Form1_Load.
        If values.TryGetValue("信道总数", value) Then NumericUpDown_信道总数.Value = Decimal.Parse(value, Invariant)
        If values.TryGetValue("最小频率", value) Then NumericUpDown_最小频率.Value = Decimal.Parse(value, Invariant)
        If values.TryGetValue("最大频率", value) Then NumericUpDown_最大频率.Value = Decimal.Parse(value, Invariant)
        If values.TryGetValue("握手字符串", value) Then TextBox_握手字符串.Text = value
        If values.TryGetValue("万能密码", value) Then TextBox_万能密码.Text = value
        For Each box As CheckBox In OptionTargets().Keys.Concat({CheckBox_设置选项隐藏})
            If values.TryGetValue(box.Name, value) Then box.Checked = (value = "1")
        Next
        For Each cb As ComboBox In KeyCombos()
            If values.TryGetValue(cb.Name, value) Then
                ' The codes are used as they are; FillKeyCombo looks each one up in
                ' m_KeyFunctions.
                m_KeyLists(cb) = value.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(s) Integer.Parse(s)).ToList()
                FillKeyCombo(cb)
            End If
        Next
    End Sub

    Private Sub Button_保存配置_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_保存配置.Click
        SaveConfig(ConfigPath())
        MsgBox("配置已保存，重新启动后生效。", MsgBoxStyle.Information)
    End Sub

    '---------------------------------------------------------------------------
    ' Side keys: each key offers its own list; the image stores the function's code
    '---------------------------------------------------------------------------
    Private Function ComboCode(ByVal cb As ComboBox) As Integer
        ' A drop-down list uses its selected index; other styles look up the typed text exactly.
        ' With the list {0,3,5} and the second item chosen, the code is 3.
        Dim index As Integer = If(cb.DropDownStyle = ComboBoxStyle.DropDownList, cb.SelectedIndex, cb.FindStringExact(cb.Text))
        ' Combos that are not side keys store their item index itself.
        If index < 0 OrElse Not m_KeyLists.ContainsKey(cb) Then Return index
        Return m_KeyLists(cb)(index)
    End Function

    Private Sub SetComboCode(ByVal cb As ComboBox, ByVal code As Integer)
        ' The reverse mapping: code 5 with the list {0,3,5} gives item 2, and a code not in the
        ' list gives -1.
        If m_KeyLists.ContainsKey(cb) Then code = m_KeyLists(cb).IndexOf(code)
        ' An index past the items becomes -1, meaning no selection.
        cb.SelectedIndex = If(code < cb.Items.Count, code, -1)
    End Sub

    Private Sub FillKeyCombo(ByVal cb As ComboBox)
        ' The code is read before the items are cleared; the selection returns to that code's
        ' position, or to the first item.
        Dim code As Integer = ComboCode(cb)
        cb.Items.Clear()
        For Each c As Integer In m_KeyLists(cb)
            cb.Items.Add(m_KeyFunctions(c))
        Next
        cb.SelectedIndex = Math.Max(m_KeyLists(cb).IndexOf(code), If(cb.Items.Count > 0, 0, -1))
    End Sub

    Private Function SelectedKey() As ComboBox
        ' With no key chosen, the first key is shown.
        Return KeyCombos()(Math.Max(0, ComboBox_侧键配置选择.SelectedIndex))
    End Function

    Private Sub ShowKeyList(ByVal selectRow As Integer)
        Dim list As List(Of Integer) = m_KeyLists(SelectedKey())
        DataGridView3.Rows.Clear()
        For Each c As Integer In list
            DataGridView3.Rows.Add(m_KeyFunctions(c), c)
        Next
        ' The requested row becomes current only if it exists.
        If selectRow >= 0 AndAlso selectRow < DataGridView3.Rows.Count Then DataGridView3.CurrentCell = DataGridView3.Rows(selectRow).Cells(0)
    End Sub

    Private Sub ComboBox_侧键配置选择_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_侧键配置选择.SelectedIndexChanged
        ' Skips until Form1_Load has filled the dictionary.
        If m_KeyLists.Count > 0 Then ShowKeyList(0)
    End Sub

    'Adds, removes or moves one entry of the chosen key's list.
    Friend Sub EditKeyList(ByVal button As Button)
        Dim cb As ComboBox = SelectedKey()
        Dim list As List(Of Integer) = m_KeyLists(cb)
        Dim row As Integer = If(DataGridView3.CurrentRow Is Nothing, -1, DataGridView3.CurrentRow.Index)
        Select Case True
            Case button Is Button_增加
                If DataGridView4.CurrentRow Is Nothing Then Return
                ' DataGridView4's row index is the function code.
                Dim code As Integer = DataGridView4.CurrentRow.Index
                ' A function appears at most once in a key's list.
                If list.Contains(code) Then Return
                list.Add(code)
                row = list.Count - 1
            Case button Is Button_移除
                ' A key's list never becomes empty, so its combo always has at least one item.
                If row < 0 OrElse list.Count <= 1 Then Return
                list.RemoveAt(row)
                row = Math.Min(row, list.Count - 1)
            Case Else
                ' Moving swaps the entry with its neighbour above or below; nothing happens at
                ' either end or when no row is current.
                Dim target As Integer = If(button Is Button_向上移动, row - 1, row + 1)
                If row < 0 OrElse target < 0 OrElse target >= list.Count Then Return
                Dim code As Integer = list(row)
                list(row) = list(target)
                list(target) = code
                row = target
        End Select
        ' The combo is rebuilt first and then the grid, with the edited entry made current.
        FillKeyCombo(cb)
        ShowKeyList(row)
    End Sub

    Private Sub Button_侧键_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_增加.Click, Button_移除.Click, Button_向上移动.Click, Button_向下移动.Click
        EditKeyList(CType(sender, Button))
    End Sub

End Class

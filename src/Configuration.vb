' Keeps the printing and order-polling settings in config.txt, a UTF-16 text file with exactly one
' value per line, and mirrors them between this form's controls and the shared fields and controls
' on General. load_settings_from_config_file reads the 69 lines in a fixed order and pushes each
' value into General and onto the form. Button3_Click writes the controls back in that same order
' and then calls the loader again, so General always ends up holding what is on disk. The read
' sequence and the write sequence must stay aligned line for line, so a new setting needs a read
' and a write at the same position. When General.set_script_url_by_template is on, the URL and
' password come from General, and only placeholders are stored in the file.
Imports System
Imports System.Management
Imports System.IO
Imports System.Drawing.Printing
Imports System.Text
Imports System.Web.Script.Serialization
Imports System.Web.UI
Partial Public Class Configuration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the order discount font size, which is the 69th and last line of the file.
    ''' </summary>
    Friend WithEvents NumericUpDown49 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label

    ''' <summary>
    ''' Fills the controls from disk each time the form opens, and also refreshes General's fields
    ''' and controls.
    ''' </summary>
    Private Sub Configuration_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        load_settings_from_config_file()

    End Sub

    ''' <summary>
    ''' Rereads config.txt and throws away any edits on this form that have not been saved.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        load_settings_from_config_file()

    End Sub


    ''' <summary>
    ''' Reads config.txt top to bottom, and each ReadLine result goes to a General field, to a
    ''' control on this form, and in some cases to a control on General. Any failed conversion, or a
    ''' value outside a NumericUpDown's Minimum/Maximum, raises an exception that jumps to the
    ''' Catch. Settings read before that line stay applied, and every setting after it keeps its
    ''' previous value. A missing file also ends up in the Catch.
    ''' </summary>
    Sub load_settings_from_config_file()

        Dim MyReader As System.IO.StreamReader = Nothing
        Try
            ' Encoding.Unicode matches the writer in Button3_Click, and the relative path resolves
            ' against the process's current directory.
            MyReader = New System.IO.StreamReader("config.txt", System.Text.Encoding.Unicode)
            TextBox_First_Head_Line.Text = MyReader.ReadLine()
            General.headtext.Text = TextBox_First_Head_Line.Text
            General.Head_Text_Line_1 = TextBox_First_Head_Line.Text
            TextBox_Second_info_Line.Text = MyReader.ReadLine()
            General.TextBox_Line_2.Text = TextBox_Second_info_Line.Text
            General.Head_Text_Line_2 = TextBox_Second_info_Line.Text
            TextBox_Third_info_Line.Text = MyReader.ReadLine()
            General.TextBox_Line_3.Text = TextBox_Third_info_Line.Text
            General.Text_Line_3 = TextBox_Third_info_Line.Text
            TextBox_4rd_info_Line.Text = MyReader.ReadLine()
            General.TextBox_Line_4.Text = TextBox_4rd_info_Line.Text
            General.Text_Line_4 = TextBox_4rd_info_Line.Text
            TextBox_url.Text = MyReader.ReadLine()
            General.remote_url = TextBox_url.Text
            If General.set_script_url_by_template = True Then
                General.remote_url = General.check_for_order_script_url
                TextBox_url.Text = General.check_for_order_script_url
            End If
            General.check_order_every_number = MyReader.ReadLine()
            NumericUpDown1.Value = General.check_order_every_number
            General.Ring_notification = MyReader.ReadLine()
            If General.Ring_notification = 1 Then
                RadioButton1.Select()
                General.RadioButton1.Select()
            ElseIf General.Ring_notification = 2 Then
                RadioButton2.Select()
                General.RadioButton2.Select()
            ElseIf General.Ring_notification = 3 Then
                RadioButton3.Select()
                General.RadioButton3.Select()
            Else
                RadioButton1.Select()
                General.RadioButton1.Select()
            End If
            General.Order_text_line = MyReader.ReadLine()
            TextBox_Order_Number.Text = General.Order_text_line
            TextBox_Destination.Text = MyReader.ReadLine()
            General.Head_Text_Delivery_Address_txt = TextBox_Destination.Text
            TextBox_Payment_Way.Text = MyReader.ReadLine()
            General.Head_Text_Payment_Method_txt = TextBox_Payment_Way.Text
            General.Head_Text_Extra_fieds_txt = MyReader.ReadLine()
            TextBox_Extra_Info.Text = General.Head_Text_Extra_fieds_txt
            General.currency_to_print = MyReader.ReadLine()
            TextBox_Currency_Symbol.Text = General.currency_to_print
            General.total_cost_text = MyReader.ReadLine()
            TextBox_Total_Cost_Text.Text = General.total_cost_text
            General.from_top_number = MyReader.ReadLine()
            NumericUpDown4.Value = Int(General.from_top_number)
            General.from_left_number = MyReader.ReadLine()
            NumericUpDown3.Value = Int(General.from_left_number)
            General.Height_to_change_page = MyReader.ReadLine()
            NumericUpDown5.Value = Int(General.Height_to_change_page)
            General.Line_distance_from_first_line = MyReader.ReadLine()
            NumericUpDown6.Value = General.Line_distance_from_first_line
            General.Line_distance_from_second_line = MyReader.ReadLine()
            NumericUpDown7.Value = General.Line_distance_from_second_line
            General.Line_distance_from_3th_line = MyReader.ReadLine()
            NumericUpDown8.Value = General.Line_distance_from_3th_line
            General.Line_distance = MyReader.ReadLine()
            NumericUpDown9.Value = General.Line_distance
            General.Products_Begin_Distance = MyReader.ReadLine()
            NumericUpDown10.Value = General.Products_Begin_Distance
            General.from_left_only_for_product_print = MyReader.ReadLine()
            NumericUpDown11.Value = General.from_left_only_for_product_print
            General.from_right_only_for_product_print_cost = MyReader.ReadLine()
            NumericUpDown12.Value = General.from_right_only_for_product_print_cost
            General.option_distance_from_product_name = MyReader.ReadLine()
            NumericUpDown13.Value = General.option_distance_from_product_name
            General.options_distance_from_Left = MyReader.ReadLine()
            NumericUpDown14.Value = General.options_distance_from_Left
            General.options_distance_from_Right_for_Value = MyReader.ReadLine()
            NumericUpDown15.Value = General.options_distance_from_Right_for_Value
            General.distance_bettween_options = MyReader.ReadLine()
            NumericUpDown16.Value = General.distance_bettween_options
            General.distance_for_next_product_after_previous_product = MyReader.ReadLine()
            NumericUpDown17.Value = General.distance_for_next_product_after_previous_product
            General.Total_cost_distance_from_previous_line_number = MyReader.ReadLine()
            NumericUpDown18.Value = General.Total_cost_distance_from_previous_line_number
            General.Total_cost_print_from_left_number = MyReader.ReadLine()
            NumericUpDown19.Value = General.Total_cost_print_from_left_number
            General.Total_cost_value_distance_from_right = MyReader.ReadLine()
            NumericUpDown20.Value = General.Total_cost_value_distance_from_right
            General.Head_Payment_Method_Distance_from_previous_line_number = MyReader.ReadLine()
            NumericUpDown21.Value = General.Head_Payment_Method_Distance_from_previous_line_number
            General.Payment_Method_Distance_from_Payment_head = MyReader.ReadLine()
            NumericUpDown22.Value = General.Payment_Method_Distance_from_Payment_head
            General.Head_Address_Distance_from_previous_line_number = MyReader.ReadLine()
            NumericUpDown23.Value = General.Head_Address_Distance_from_previous_line_number
            General.After_Head_Address_Distance = MyReader.ReadLine()
            NumericUpDown24.Value = General.After_Head_Address_Distance
            General.Distance_for_extra_field_Head_from_previous_line = MyReader.ReadLine()
            NumericUpDown25.Value = General.Distance_for_extra_field_Head_from_previous_line
            General.From_left_Distance_Delivery_Details_print = MyReader.ReadLine()
            NumericUpDown26.Value = General.From_left_Distance_Delivery_Details_print
            General.Distance_between_Delivery_Details = MyReader.ReadLine()
            NumericUpDown27.Value = General.Distance_between_Delivery_Details
            General.From_left_Distance_Delivery_Details_Extra_fields = MyReader.ReadLine()
            NumericUpDown28.Value = General.From_left_Distance_Delivery_Details_Extra_fields
            General.from_right_Distance_for_extra_field_Value = MyReader.ReadLine()
            NumericUpDown29.Value = General.from_right_Distance_for_extra_field_Value
            General.Head_Text_Font1_size = MyReader.ReadLine()
            NumericUpDown30.Value = General.Head_Text_Font1_size
            General.Head_Text_Font2_size = MyReader.ReadLine()
            NumericUpDown31.Value = General.Head_Text_Font2_size
            General.Normal_Text_3th_line_size = MyReader.ReadLine()
            NumericUpDown32.Value = General.Normal_Text_3th_line_size
            General.Normal_Text_4th_line_size = MyReader.ReadLine()
            NumericUpDown33.Value = General.Normal_Text_4th_line_size
            General.Normal_Text_Font1_size = MyReader.ReadLine()
            NumericUpDown34.Value = General.Normal_Text_Font1_size
            General.Normal_Product_Text_Font_size = MyReader.ReadLine()
            NumericUpDown35.Value = General.Normal_Product_Text_Font_size
            General.Normal_Option_Text_Font_size = MyReader.ReadLine()
            NumericUpDown36.Value = General.Normal_Option_Text_Font_size
            General.Total_cost_text_Font_size = MyReader.ReadLine()
            NumericUpDown37.Value = General.Total_cost_text_Font_size
            General.Head_Address_to_Delivery_Font_size = MyReader.ReadLine()
            NumericUpDown38.Value = General.Head_Address_to_Delivery_Font_size
            General.Delivery_Details_Font_size = MyReader.ReadLine()
            NumericUpDown39.Value = General.Delivery_Details_Font_size
            General.Head_Payment_Method_Font_size = MyReader.ReadLine()
            NumericUpDown40.Value = General.Head_Payment_Method_Font_size
            General.Payment_Method_Details_Font_size = MyReader.ReadLine()
            NumericUpDown41.Value = General.Payment_Method_Details_Font_size
            General.Extra_fields_Details_Bold_Font_size = MyReader.ReadLine()
            NumericUpDown42.Value = General.Extra_fields_Details_Bold_Font_size
            General.Extra_fields_Details_Font_size = MyReader.ReadLine()
            NumericUpDown43.Value = General.Extra_fields_Details_Font_size
            General.pass_word = MyReader.ReadLine()
            TextBox7.Text = General.pass_word
            General.Head_Note_Distance_from_previous_line_number = MyReader.ReadLine()
            NumericUpDown2.Value = General.Head_Note_Distance_from_previous_line_number
            General.Head_note_order_distance_from_left = MyReader.ReadLine()
            NumericUpDown44.Value = General.Head_note_order_distance_from_left
            General.Note_Distance_from_head_note = MyReader.ReadLine()
            NumericUpDown45.Value = General.Note_Distance_from_head_note
            General.Note_distance_from_left = MyReader.ReadLine()
            NumericUpDown46.Value = General.Note_distance_from_left
            General.Head_Note_Order_txt = MyReader.ReadLine()
            TextBox_Note.Text = General.Head_Note_Order_txt
            General.Order_Note_Font_size = MyReader.ReadLine()
            NumericUpDown47.Value = General.Order_Note_Font_size
            Dim ignoretext As String = MyReader.ReadLine()
            TextBox9.Text = ignoretext
            General.public_array_ignore_values = Split(ignoretext, " ")
            General.Active_on_start = MyReader.ReadLine()
            If General.Active_on_start = 0 Then
                CheckBox_Activate_on_Start.Checked = False
            Else
                CheckBox_Activate_on_Start.Checked = True
            End If
            General.put_logo_in_printing = MyReader.ReadLine()
            If General.put_logo_in_printing = 0 Then
                CheckBox_Print_logo.Checked = False
            Else
                CheckBox_Print_logo.Checked = True
            End If
            General.Fee_cost_text_Font_size = MyReader.ReadLine()
            NumericUpDown48.Value = General.Fee_cost_text_Font_size
            General.fee_cost_text = MyReader.ReadLine()
            TextBox_Fee_Cost_Text.Text = General.fee_cost_text
            General.Hide_Extra_fields = MyReader.ReadLine()
            If General.Hide_Extra_fields = 0 Then
                CheckBox_Hide_Extra_Fields.Checked = False
            Else
                CheckBox_Hide_Extra_Fields.Checked = True
            End If
            General.Order_Discount_text = MyReader.ReadLine()
            TextBox_Amount_of_Discount.Text = General.Order_Discount_text
            General.Order_Discount_text_Font_size = MyReader.ReadLine()
            NumericUpDown49.Value = General.Order_Discount_text_Font_size

            ' In template mode the URL and password boxes are masked, because their contents come
            ' from General rather than from the file.
            If General.set_script_url_by_template Then
                TextBox7.UseSystemPasswordChar = True
                TextBox_url.UseSystemPasswordChar = True
            End If

            If General.set_script_url_by_template Then
                General.pass_word = General.script_password
                TextBox7.Text = General.script_password
            End If

        Catch ex As Exception

            ' A second Try wraps the message box so that nothing thrown while reporting the error
            ' escapes the load; settings applied before the failing line are kept.
            Try
                MsgBox("There an error in config file!")
            Catch

            End Try

        Finally
            ' The reader is closed whether or not every read succeeded, so the file is not left
            ' locked for a later save.
            If MyReader IsNot Nothing Then MyReader.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Closes the form without writing anything, so unsaved control values are lost.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

    ''' <summary>
    ''' Saves the controls as the 69-line file in exactly the order load_settings_from_config_file
    ''' reads it, then reloads from disk so General takes the saved values.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Dim filepath As String = "config.txt"
        If System.IO.File.Exists(filepath) = True Then
            System.IO.File.Delete(filepath)
        End If

        ' Append mode is used, but the file has just been deleted, so writing starts from an empty
        ' file; Unicode matches the encoding of the reader.
        Dim sw As New System.IO.StreamWriter(filepath, True, System.Text.Encoding.Unicode)

        Try

            If Not System.IO.File.Exists(filepath) Then
                sw = System.IO.File.CreateText(filepath)
                sw.Flush()
                sw.Close()
            End If

            sw.WriteLine(TextBox_First_Head_Line.Text)
            sw.WriteLine(TextBox_Second_info_Line.Text)
            sw.WriteLine(TextBox_Third_info_Line.Text)
            sw.WriteLine(TextBox_4rd_info_Line.Text)
            If General.set_script_url_by_template Then
                sw.WriteLine("Template_URL")
            Else
                sw.WriteLine(TextBox_url.Text)
            End If
            sw.WriteLine(NumericUpDown1.Value)
            If RadioButton1.Checked Then
                sw.WriteLine("1")
            ElseIf RadioButton2.Checked Then
                sw.WriteLine("2")
            ElseIf RadioButton3.Checked Then
                sw.WriteLine("3")
            Else
                sw.WriteLine("1")
            End If

            sw.WriteLine(TextBox_Order_Number.Text)
            sw.WriteLine(TextBox_Destination.Text)
            sw.WriteLine(TextBox_Payment_Way.Text)
            sw.WriteLine(TextBox_Extra_Info.Text)
            sw.WriteLine(TextBox_Currency_Symbol.Text)
            sw.WriteLine(TextBox_Total_Cost_Text.Text)

            sw.WriteLine(NumericUpDown4.Value)
            sw.WriteLine(NumericUpDown3.Value)
            sw.WriteLine(NumericUpDown5.Value)
            sw.WriteLine(NumericUpDown6.Value)
            sw.WriteLine(NumericUpDown7.Value)
            sw.WriteLine(NumericUpDown8.Value)
            sw.WriteLine(NumericUpDown9.Value)
            sw.WriteLine(NumericUpDown10.Value)
            sw.WriteLine(NumericUpDown11.Value)
            sw.WriteLine(NumericUpDown12.Value)
            sw.WriteLine(NumericUpDown13.Value)
            sw.WriteLine(NumericUpDown14.Value)
            sw.WriteLine(NumericUpDown15.Value)
            sw.WriteLine(NumericUpDown16.Value)
            sw.WriteLine(NumericUpDown17.Value)
            sw.WriteLine(NumericUpDown18.Value)
            sw.WriteLine(NumericUpDown19.Value)
            sw.WriteLine(NumericUpDown20.Value)
            sw.WriteLine(NumericUpDown21.Value)
            sw.WriteLine(NumericUpDown22.Value)
            sw.WriteLine(NumericUpDown23.Value)
            sw.WriteLine(NumericUpDown24.Value)
            sw.WriteLine(NumericUpDown25.Value)
            sw.WriteLine(NumericUpDown26.Value)
            sw.WriteLine(NumericUpDown27.Value)
            sw.WriteLine(NumericUpDown28.Value)
            sw.WriteLine(NumericUpDown29.Value)

            sw.WriteLine(NumericUpDown30.Value)
            sw.WriteLine(NumericUpDown31.Value)
            sw.WriteLine(NumericUpDown32.Value)
            sw.WriteLine(NumericUpDown33.Value)
            sw.WriteLine(NumericUpDown34.Value)
            sw.WriteLine(NumericUpDown35.Value)
            sw.WriteLine(NumericUpDown36.Value)
            sw.WriteLine(NumericUpDown37.Value)
            sw.WriteLine(NumericUpDown38.Value)
            sw.WriteLine(NumericUpDown39.Value)
            sw.WriteLine(NumericUpDown40.Value)
            sw.WriteLine(NumericUpDown41.Value)
            sw.WriteLine(NumericUpDown42.Value)
            sw.WriteLine(NumericUpDown43.Value)

            If General.set_script_url_by_template Then
                sw.WriteLine("Template_PassWord")
            Else
                sw.WriteLine(TextBox7.Text)
            End If
            sw.WriteLine(NumericUpDown2.Value)
            sw.WriteLine(NumericUpDown44.Value)
            sw.WriteLine(NumericUpDown45.Value)
            sw.WriteLine(NumericUpDown46.Value)
            sw.WriteLine(TextBox_Note.Text)
            sw.WriteLine(NumericUpDown47.Value)
            ' The ignore list is written exactly as typed, and the reader splits it on spaces.
            sw.WriteLine(TextBox9.Text)
            If CheckBox_Activate_on_Start.Checked Then
                sw.WriteLine("1")
            Else
                sw.WriteLine("0")
            End If
            If CheckBox_Print_logo.Checked Then
                sw.WriteLine("1")
            Else
                sw.WriteLine("0")
            End If
            sw.WriteLine(NumericUpDown48.Value)
            sw.WriteLine(TextBox_Fee_Cost_Text.Text)
            If CheckBox_Hide_Extra_Fields.Checked Then
                sw.WriteLine("1")
            Else
                sw.WriteLine("0")
            End If
            sw.WriteLine(TextBox_Amount_of_Discount.Text)
            sw.WriteLine(NumericUpDown49.Value)
            ' Flushing and closing before the reload means the reader opens the complete file
            ' instead of one still held open for writing.
            sw.Flush()
            sw.Close()

            ' The reload pushes the saved values into General. The loader catches its own errors,
            ' so a bad value shows the config-error message and then the success message still
            ' appears.
            load_settings_from_config_file()
            MsgBox("Configuratin file has been saved succesfully!")
        Catch ex As Exception
            ' Any exception while writing lands here, before the reload, so General keeps the
            ' values it had before the save.
            MsgBox("Error:" & "It was not possible to save your settings at the configuratin file!")
        End Try
    End Sub


End Class

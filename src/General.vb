''' <summary>
''' The program's main form. Its own work (checking for orders, printing) is not part of this
''' code; it holds the settings that the Configuration window reads from config.txt.
''' </summary>
Partial Public Class General
    Inherits System.Windows.Forms.Form

    Public Head_Text_Line_1, Head_Text_Line_2, Text_Line_3, Text_Line_4, remote_url, Order_text_line, _
        Head_Text_Delivery_Address_txt, Head_Text_Payment_Method_txt, Head_Text_Extra_fieds_txt, _
        currency_to_print, total_cost_text, pass_word, Head_Note_Order_txt, fee_cost_text, _
        Order_Discount_text As String
    Public Ring_notification, Active_on_start, put_logo_in_printing, Hide_Extra_fields As Integer
    Public check_order_every_number, from_top_number, from_left_number, Height_to_change_page, _
        Line_distance_from_first_line, Line_distance_from_second_line, Line_distance_from_3th_line, _
        Line_distance, Products_Begin_Distance, from_left_only_for_product_print, _
        from_right_only_for_product_print_cost, option_distance_from_product_name, _
        options_distance_from_Left, options_distance_from_Right_for_Value, distance_bettween_options, _
        distance_for_next_product_after_previous_product, Total_cost_distance_from_previous_line_number, _
        Total_cost_print_from_left_number, Total_cost_value_distance_from_right, _
        Head_Payment_Method_Distance_from_previous_line_number, _
        Payment_Method_Distance_from_Payment_head, Head_Address_Distance_from_previous_line_number, _
        After_Head_Address_Distance, Distance_for_extra_field_Head_from_previous_line, _
        From_left_Distance_Delivery_Details_print, Distance_between_Delivery_Details, _
        From_left_Distance_Delivery_Details_Extra_fields, from_right_Distance_for_extra_field_Value, _
        Head_Text_Font1_size, Head_Text_Font2_size, Normal_Text_3th_line_size, _
        Normal_Text_4th_line_size, Normal_Text_Font1_size, Normal_Product_Text_Font_size, _
        Normal_Option_Text_Font_size, Total_cost_text_Font_size, Head_Address_to_Delivery_Font_size, _
        Delivery_Details_Font_size, Head_Payment_Method_Font_size, Payment_Method_Details_Font_size, _
        Extra_fields_Details_Bold_Font_size, Extra_fields_Details_Font_size, _
        Head_Note_Distance_from_previous_line_number, Head_note_order_distance_from_left, _
        Note_Distance_from_head_note, Note_distance_from_left, Order_Note_Font_size, _
        Fee_cost_text_Font_size, Order_Discount_text_Font_size As Decimal
    Public public_array_ignore_values As String()

    ''' <summary>
    ''' In template mode the order script's URL and password come from the two values below, in
    ''' place of those in config.txt.
    ''' </summary>
    Public set_script_url_by_template As Boolean = False
    Public check_for_order_script_url As String = ""
    Public script_password As String = ""

End Class

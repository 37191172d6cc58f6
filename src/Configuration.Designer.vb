<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Configuration
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label45 As Label
    Friend WithEvents NumericUpDown34 As NumericUpDown
    Friend WithEvents Label46 As Label
    Friend WithEvents NumericUpDown35 As NumericUpDown
    Friend WithEvents Label47 As Label
    Friend WithEvents NumericUpDown36 As NumericUpDown
    Friend WithEvents Label48 As Label
    Friend WithEvents NumericUpDown37 As NumericUpDown
    Friend WithEvents Label49 As Label
    Friend WithEvents NumericUpDown38 As NumericUpDown
    Friend WithEvents Label50 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents NumericUpDown39 As NumericUpDown
    Friend WithEvents NumericUpDown40 As NumericUpDown
    Friend WithEvents Label52 As Label
    Friend WithEvents NumericUpDown41 As NumericUpDown
    Friend WithEvents Label41 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents NumericUpDown42 As NumericUpDown
    Friend WithEvents NumericUpDown43 As NumericUpDown
    Friend WithEvents Label54 As Label
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents Label55 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Label57 As Label
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents Label56 As Label
    Friend WithEvents NumericUpDown44 As NumericUpDown
    Friend WithEvents NumericUpDown45 As NumericUpDown
    Friend WithEvents Label58 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents NumericUpDown46 As NumericUpDown
    Friend WithEvents NumericUpDown47 As NumericUpDown
    Friend WithEvents Label61 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents Label65 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents CheckBox_Activate_on_Start As CheckBox
    Friend WithEvents CheckBox_Print_logo As CheckBox
    Friend WithEvents Label66 As Label
    Friend WithEvents NumericUpDown48 As NumericUpDown
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents Label68 As Label
    Friend WithEvents TextBox_Fee_Cost_Text As TextBox
    Friend WithEvents Label69 As Label
    Friend WithEvents TextBox_Note As TextBox
    Friend WithEvents Label70 As Label
    Friend WithEvents TextBox_Total_Cost_Text As TextBox
    Friend WithEvents Label71 As Label
    Friend WithEvents TextBox_Currency_Symbol As TextBox
    Friend WithEvents Label72 As Label
    Friend WithEvents TextBox_Extra_Info As TextBox
    Friend WithEvents Label73 As Label
    Friend WithEvents TextBox_Payment_Way As TextBox
    Friend WithEvents TextBox_Destination As TextBox
    Friend WithEvents Label74 As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents Label76 As Label
    Friend WithEvents TextBox_Order_Number As TextBox
    Friend WithEvents Label77 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents TextBox_First_Head_Line As TextBox
    Friend WithEvents TextBox_Second_info_Line As TextBox
    Friend WithEvents TextBox_Third_info_Line As TextBox
    Friend WithEvents TextBox_4rd_info_Line As TextBox
    Friend WithEvents CheckBox_Hide_Extra_Fields As CheckBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TextBox_Amount_of_Discount As TextBox
    Friend WithEvents TextBox_url As TextBox
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents NumericUpDown4 As NumericUpDown
    Friend WithEvents NumericUpDown3 As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents NumericUpDown5 As NumericUpDown
    Friend WithEvents Label2 As Label
    Friend WithEvents NumericUpDown6 As NumericUpDown
    Friend WithEvents Label3 As Label
    Friend WithEvents NumericUpDown7 As NumericUpDown
    Friend WithEvents Label5 As Label
    Friend WithEvents NumericUpDown8 As NumericUpDown
    Friend WithEvents Label7 As Label
    Friend WithEvents NumericUpDown9 As NumericUpDown
    Friend WithEvents Label8 As Label
    Friend WithEvents NumericUpDown10 As NumericUpDown
    Friend WithEvents Label9 As Label
    Friend WithEvents NumericUpDown11 As NumericUpDown
    Friend WithEvents Label10 As Label
    Friend WithEvents NumericUpDown12 As NumericUpDown
    Friend WithEvents Label11 As Label
    Friend WithEvents NumericUpDown13 As NumericUpDown
    Friend WithEvents Label12 As Label
    Friend WithEvents NumericUpDown14 As NumericUpDown
    Friend WithEvents Label13 As Label
    Friend WithEvents NumericUpDown15 As NumericUpDown
    Friend WithEvents Label14 As Label
    Friend WithEvents NumericUpDown16 As NumericUpDown
    Friend WithEvents Label15 As Label
    Friend WithEvents NumericUpDown17 As NumericUpDown
    Friend WithEvents Label16 As Label
    Friend WithEvents NumericUpDown18 As NumericUpDown
    Friend WithEvents Label17 As Label
    Friend WithEvents NumericUpDown19 As NumericUpDown
    Friend WithEvents Label18 As Label
    Friend WithEvents NumericUpDown20 As NumericUpDown
    Friend WithEvents Label19 As Label
    Friend WithEvents NumericUpDown21 As NumericUpDown
    Friend WithEvents Label20 As Label
    Friend WithEvents NumericUpDown22 As NumericUpDown
    Friend WithEvents Label21 As Label
    Friend WithEvents NumericUpDown23 As NumericUpDown
    Friend WithEvents Label22 As Label
    Friend WithEvents NumericUpDown24 As NumericUpDown
    Friend WithEvents Label23 As Label
    Friend WithEvents NumericUpDown25 As NumericUpDown
    Friend WithEvents Label24 As Label
    Friend WithEvents NumericUpDown26 As NumericUpDown
    Friend WithEvents Label25 As Label
    Friend WithEvents NumericUpDown27 As NumericUpDown
    Friend WithEvents Label26 As Label
    Friend WithEvents NumericUpDown28 As NumericUpDown
    Friend WithEvents Label27 As Label
    Friend WithEvents NumericUpDown29 As NumericUpDown
    Friend WithEvents Label28 As Label
    Friend WithEvents NumericUpDown30 As NumericUpDown
    Friend WithEvents Label29 As Label
    Friend WithEvents NumericUpDown31 As NumericUpDown
    Friend WithEvents Label30 As Label
    Friend WithEvents NumericUpDown32 As NumericUpDown
    Friend WithEvents Label31 As Label
    Friend WithEvents NumericUpDown33 As NumericUpDown
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents Button1 As Button
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel

    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New TableLayoutPanel()
        Me.GroupBox8 = New GroupBox()
        Me.GroupBox9 = New GroupBox()
        Me.FlowLayoutPanel1 = New FlowLayoutPanel()
        Me.Label77 = New Label()
        Me.TextBox_First_Head_Line = New TextBox()
        Me.Label78 = New Label()
        Me.TextBox_Second_info_Line = New TextBox()
        Me.Label79 = New Label()
        Me.TextBox_Third_info_Line = New TextBox()
        Me.Label76 = New Label()
        Me.TextBox_4rd_info_Line = New TextBox()
        Me.Label55 = New Label()
        Me.TextBox_url = New TextBox()
        Me.Label54 = New Label()
        Me.TextBox7 = New TextBox()
        Me.Label62 = New Label()
        Me.NumericUpDown1 = New NumericUpDown()
        Me.Label75 = New Label()
        Me.TextBox_Order_Number = New TextBox()
        Me.Label74 = New Label()
        Me.TextBox_Destination = New TextBox()
        Me.Label73 = New Label()
        Me.TextBox_Payment_Way = New TextBox()
        Me.Label72 = New Label()
        Me.TextBox_Extra_Info = New TextBox()
        Me.Label71 = New Label()
        Me.TextBox_Currency_Symbol = New TextBox()
        Me.Label70 = New Label()
        Me.TextBox_Total_Cost_Text = New TextBox()
        Me.Label63 = New Label()
        Me.NumericUpDown4 = New NumericUpDown()
        Me.Label64 = New Label()
        Me.NumericUpDown3 = New NumericUpDown()
        Me.Label1 = New Label()
        Me.NumericUpDown5 = New NumericUpDown()
        Me.Label2 = New Label()
        Me.NumericUpDown6 = New NumericUpDown()
        Me.Label3 = New Label()
        Me.NumericUpDown7 = New NumericUpDown()
        Me.Label5 = New Label()
        Me.NumericUpDown8 = New NumericUpDown()
        Me.Label7 = New Label()
        Me.NumericUpDown9 = New NumericUpDown()
        Me.Label8 = New Label()
        Me.NumericUpDown10 = New NumericUpDown()
        Me.Label9 = New Label()
        Me.NumericUpDown11 = New NumericUpDown()
        Me.Label10 = New Label()
        Me.NumericUpDown12 = New NumericUpDown()
        Me.Label11 = New Label()
        Me.NumericUpDown13 = New NumericUpDown()
        Me.Label12 = New Label()
        Me.NumericUpDown14 = New NumericUpDown()
        Me.Label13 = New Label()
        Me.NumericUpDown15 = New NumericUpDown()
        Me.Label14 = New Label()
        Me.NumericUpDown16 = New NumericUpDown()
        Me.Label15 = New Label()
        Me.NumericUpDown17 = New NumericUpDown()
        Me.Label16 = New Label()
        Me.NumericUpDown18 = New NumericUpDown()
        Me.Label17 = New Label()
        Me.NumericUpDown19 = New NumericUpDown()
        Me.Label18 = New Label()
        Me.NumericUpDown20 = New NumericUpDown()
        Me.Label19 = New Label()
        Me.NumericUpDown21 = New NumericUpDown()
        Me.Label20 = New Label()
        Me.NumericUpDown22 = New NumericUpDown()
        Me.Label21 = New Label()
        Me.NumericUpDown23 = New NumericUpDown()
        Me.Label22 = New Label()
        Me.NumericUpDown24 = New NumericUpDown()
        Me.Label23 = New Label()
        Me.NumericUpDown25 = New NumericUpDown()
        Me.Label24 = New Label()
        Me.NumericUpDown26 = New NumericUpDown()
        Me.Label25 = New Label()
        Me.NumericUpDown27 = New NumericUpDown()
        Me.Label26 = New Label()
        Me.NumericUpDown28 = New NumericUpDown()
        Me.Label27 = New Label()
        Me.NumericUpDown29 = New NumericUpDown()
        Me.Label57 = New Label()
        Me.NumericUpDown2 = New NumericUpDown()
        Me.Label56 = New Label()
        Me.NumericUpDown44 = New NumericUpDown()
        Me.Label58 = New Label()
        Me.NumericUpDown45 = New NumericUpDown()
        Me.Label59 = New Label()
        Me.NumericUpDown46 = New NumericUpDown()
        Me.Label69 = New Label()
        Me.TextBox_Note = New TextBox()
        Me.Label68 = New Label()
        Me.TextBox_Fee_Cost_Text = New TextBox()
        Me.Label4 = New Label()
        Me.TextBox_Amount_of_Discount = New TextBox()
        Me.Label65 = New Label()
        Me.TextBox9 = New TextBox()
        Me.Label28 = New Label()
        Me.NumericUpDown30 = New NumericUpDown()
        Me.Label29 = New Label()
        Me.NumericUpDown31 = New NumericUpDown()
        Me.Label30 = New Label()
        Me.NumericUpDown32 = New NumericUpDown()
        Me.Label31 = New Label()
        Me.NumericUpDown33 = New NumericUpDown()
        Me.Label45 = New Label()
        Me.NumericUpDown34 = New NumericUpDown()
        Me.Label46 = New Label()
        Me.NumericUpDown35 = New NumericUpDown()
        Me.Label47 = New Label()
        Me.NumericUpDown36 = New NumericUpDown()
        Me.Label48 = New Label()
        Me.NumericUpDown37 = New NumericUpDown()
        Me.Label49 = New Label()
        Me.NumericUpDown38 = New NumericUpDown()
        Me.Label50 = New Label()
        Me.NumericUpDown39 = New NumericUpDown()
        Me.Label51 = New Label()
        Me.NumericUpDown40 = New NumericUpDown()
        Me.Label52 = New Label()
        Me.NumericUpDown41 = New NumericUpDown()
        Me.Label41 = New Label()
        Me.NumericUpDown42 = New NumericUpDown()
        Me.Label53 = New Label()
        Me.NumericUpDown43 = New NumericUpDown()
        Me.Label61 = New Label()
        Me.NumericUpDown47 = New NumericUpDown()
        Me.Label66 = New Label()
        Me.NumericUpDown48 = New NumericUpDown()
        Me.Label6 = New Label()
        Me.NumericUpDown49 = New NumericUpDown()
        Me.RadioButton1 = New RadioButton()
        Me.RadioButton2 = New RadioButton()
        Me.RadioButton3 = New RadioButton()
        Me.CheckBox_Activate_on_Start = New CheckBox()
        Me.CheckBox_Print_logo = New CheckBox()
        Me.CheckBox_Hide_Extra_Fields = New CheckBox()
        Me.Button3 = New Button()
        Me.Button1 = New Button()
        Me.Button2 = New Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        Me.Label77.AutoSize = True
        Me.Label77.Text = "First head line"
        Me.Label78.AutoSize = True
        Me.Label78.Text = "Second head line"
        Me.Label79.AutoSize = True
        Me.Label79.Text = "Third text line"
        Me.Label76.AutoSize = True
        Me.Label76.Text = "Fourth text line"
        Me.Label55.AutoSize = True
        Me.Label55.Text = "Order script URL"
        Me.Label54.AutoSize = True
        Me.Label54.Text = "Order script password"
        Me.Label62.AutoSize = True
        Me.Label62.Text = "Check for orders every"
        Me.NumericUpDown1.Maximum = 10000
        Me.Label75.AutoSize = True
        Me.Label75.Text = "Order number text"
        Me.Label74.AutoSize = True
        Me.Label74.Text = "Delivery address heading"
        Me.Label73.AutoSize = True
        Me.Label73.Text = "Payment method heading"
        Me.Label72.AutoSize = True
        Me.Label72.Text = "Extra fields heading"
        Me.Label71.AutoSize = True
        Me.Label71.Text = "Currency symbol"
        Me.Label70.AutoSize = True
        Me.Label70.Text = "Total cost text"
        Me.Label63.AutoSize = True
        Me.Label63.Text = "Distance from top"
        Me.NumericUpDown4.Maximum = 10000
        Me.Label64.AutoSize = True
        Me.Label64.Text = "Distance from left"
        Me.NumericUpDown3.Maximum = 10000
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Page height before a new page"
        Me.NumericUpDown5.Maximum = 10000
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Line distance from first line"
        Me.NumericUpDown6.Maximum = 10000
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Line distance from second line"
        Me.NumericUpDown7.Maximum = 10000
        Me.Label5.AutoSize = True
        Me.Label5.Text = "Line distance from third line"
        Me.NumericUpDown8.Maximum = 10000
        Me.Label7.AutoSize = True
        Me.Label7.Text = "Line distance"
        Me.NumericUpDown9.Maximum = 10000
        Me.Label8.AutoSize = True
        Me.Label8.Text = "Products begin distance"
        Me.NumericUpDown10.Maximum = 10000
        Me.Label9.AutoSize = True
        Me.Label9.Text = "Product from left"
        Me.NumericUpDown11.Maximum = 10000
        Me.Label10.AutoSize = True
        Me.Label10.Text = "Product cost from right"
        Me.NumericUpDown12.Maximum = 10000
        Me.Label11.AutoSize = True
        Me.Label11.Text = "Option distance from product name"
        Me.NumericUpDown13.Maximum = 10000
        Me.Label12.AutoSize = True
        Me.Label12.Text = "Options from left"
        Me.NumericUpDown14.Maximum = 10000
        Me.Label13.AutoSize = True
        Me.Label13.Text = "Option value from right"
        Me.NumericUpDown15.Maximum = 10000
        Me.Label14.AutoSize = True
        Me.Label14.Text = "Distance between options"
        Me.NumericUpDown16.Maximum = 10000
        Me.Label15.AutoSize = True
        Me.Label15.Text = "Distance to the next product"
        Me.NumericUpDown17.Maximum = 10000
        Me.Label16.AutoSize = True
        Me.Label16.Text = "Total cost distance from previous line"
        Me.NumericUpDown18.Maximum = 10000
        Me.Label17.AutoSize = True
        Me.Label17.Text = "Total cost from left"
        Me.NumericUpDown19.Maximum = 10000
        Me.Label18.AutoSize = True
        Me.Label18.Text = "Total cost value from right"
        Me.NumericUpDown20.Maximum = 10000
        Me.Label19.AutoSize = True
        Me.Label19.Text = "Payment method heading distance from previous line"
        Me.NumericUpDown21.Maximum = 10000
        Me.Label20.AutoSize = True
        Me.Label20.Text = "Payment method distance from its heading"
        Me.NumericUpDown22.Maximum = 10000
        Me.Label21.AutoSize = True
        Me.Label21.Text = "Address heading distance from previous line"
        Me.NumericUpDown23.Maximum = 10000
        Me.Label22.AutoSize = True
        Me.Label22.Text = "Distance after address heading"
        Me.NumericUpDown24.Maximum = 10000
        Me.Label23.AutoSize = True
        Me.Label23.Text = "Extra fields heading distance from previous line"
        Me.NumericUpDown25.Maximum = 10000
        Me.Label24.AutoSize = True
        Me.Label24.Text = "Delivery details from left"
        Me.NumericUpDown26.Maximum = 10000
        Me.Label25.AutoSize = True
        Me.Label25.Text = "Distance between delivery details"
        Me.NumericUpDown27.Maximum = 10000
        Me.Label26.AutoSize = True
        Me.Label26.Text = "Extra fields from left"
        Me.NumericUpDown28.Maximum = 10000
        Me.Label27.AutoSize = True
        Me.Label27.Text = "Extra field value from right"
        Me.NumericUpDown29.Maximum = 10000
        Me.Label57.AutoSize = True
        Me.Label57.Text = "Note heading distance from previous line"
        Me.NumericUpDown2.Maximum = 10000
        Me.Label56.AutoSize = True
        Me.Label56.Text = "Note heading from left"
        Me.NumericUpDown44.Maximum = 10000
        Me.Label58.AutoSize = True
        Me.Label58.Text = "Note distance from note heading"
        Me.NumericUpDown45.Maximum = 10000
        Me.Label59.AutoSize = True
        Me.Label59.Text = "Note from left"
        Me.NumericUpDown46.Maximum = 10000
        Me.Label69.AutoSize = True
        Me.Label69.Text = "Order note heading"
        Me.Label68.AutoSize = True
        Me.Label68.Text = "Fee cost text"
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Discount text"
        Me.Label65.AutoSize = True
        Me.Label65.Text = "Values to ignore (separated by spaces)"
        Me.Label28.AutoSize = True
        Me.Label28.Text = "First head line font size"
        Me.Label29.AutoSize = True
        Me.Label29.Text = "Second head line font size"
        Me.Label30.AutoSize = True
        Me.Label30.Text = "Third line font size"
        Me.Label31.AutoSize = True
        Me.Label31.Text = "Fourth line font size"
        Me.Label45.AutoSize = True
        Me.Label45.Text = "Normal text font size"
        Me.Label46.AutoSize = True
        Me.Label46.Text = "Product font size"
        Me.Label47.AutoSize = True
        Me.Label47.Text = "Option font size"
        Me.Label48.AutoSize = True
        Me.Label48.Text = "Total cost font size"
        Me.Label49.AutoSize = True
        Me.Label49.Text = "Delivery address heading font size"
        Me.Label50.AutoSize = True
        Me.Label50.Text = "Delivery details font size"
        Me.Label51.AutoSize = True
        Me.Label51.Text = "Payment method heading font size"
        Me.Label52.AutoSize = True
        Me.Label52.Text = "Payment method font size"
        Me.Label41.AutoSize = True
        Me.Label41.Text = "Extra fields bold font size"
        Me.Label53.AutoSize = True
        Me.Label53.Text = "Extra fields font size"
        Me.Label61.AutoSize = True
        Me.Label61.Text = "Order note font size"
        Me.Label66.AutoSize = True
        Me.Label66.Text = "Fee cost font size"
        Me.Label6.AutoSize = True
        Me.Label6.Text = "Discount font size"
        Me.RadioButton1.Location = New Point(6, 19)
        Me.RadioButton1.Text = "Sound 1"
        Me.RadioButton2.Location = New Point(6, 43)
        Me.RadioButton2.Text = "Sound 2"
        Me.RadioButton3.Location = New Point(6, 67)
        Me.RadioButton3.Text = "Sound 3"
        Me.GroupBox8.Controls.AddRange(New Control() {Me.RadioButton1, Me.RadioButton2, Me.RadioButton3})
        Me.GroupBox8.Text = "Notification sound"
        Me.CheckBox_Activate_on_Start.AutoSize = True
        Me.CheckBox_Activate_on_Start.Location = New Point(6, 19)
        Me.CheckBox_Activate_on_Start.Text = "Activate on start"
        Me.CheckBox_Print_logo.AutoSize = True
        Me.CheckBox_Print_logo.Location = New Point(6, 43)
        Me.CheckBox_Print_logo.Text = "Print the logo"
        Me.CheckBox_Hide_Extra_Fields.AutoSize = True
        Me.CheckBox_Hide_Extra_Fields.Location = New Point(6, 67)
        Me.CheckBox_Hide_Extra_Fields.Text = "Hide extra fields"
        Me.GroupBox9.Controls.AddRange(New Control() {Me.CheckBox_Activate_on_Start, Me.CheckBox_Print_logo, Me.CheckBox_Hide_Extra_Fields})
        Me.GroupBox9.Text = "Options"
        Me.TableLayoutPanel1.AutoScroll = True
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.Dock = DockStyle.Fill
        Me.TableLayoutPanel1.Controls.AddRange(New Control() {Me.Label77, Me.TextBox_First_Head_Line, Me.Label78, Me.TextBox_Second_info_Line, Me.Label79, _
            Me.TextBox_Third_info_Line, Me.Label76, Me.TextBox_4rd_info_Line, Me.Label55, Me.TextBox_url, _
            Me.Label54, Me.TextBox7, Me.Label62, Me.NumericUpDown1, Me.Label75, Me.TextBox_Order_Number, _
            Me.Label74, Me.TextBox_Destination, Me.Label73, Me.TextBox_Payment_Way, Me.Label72, _
            Me.TextBox_Extra_Info, Me.Label71, Me.TextBox_Currency_Symbol, Me.Label70, _
            Me.TextBox_Total_Cost_Text, Me.Label63, Me.NumericUpDown4, Me.Label64, Me.NumericUpDown3, Me.Label1, _
            Me.NumericUpDown5, Me.Label2, Me.NumericUpDown6, Me.Label3, Me.NumericUpDown7, Me.Label5, _
            Me.NumericUpDown8, Me.Label7, Me.NumericUpDown9, Me.Label8, Me.NumericUpDown10, Me.Label9, _
            Me.NumericUpDown11, Me.Label10, Me.NumericUpDown12, Me.Label11, Me.NumericUpDown13, Me.Label12, _
            Me.NumericUpDown14, Me.Label13, Me.NumericUpDown15, Me.Label14, Me.NumericUpDown16, Me.Label15, _
            Me.NumericUpDown17, Me.Label16, Me.NumericUpDown18, Me.Label17, Me.NumericUpDown19, Me.Label18, _
            Me.NumericUpDown20, Me.Label19, Me.NumericUpDown21, Me.Label20, Me.NumericUpDown22, Me.Label21, _
            Me.NumericUpDown23, Me.Label22, Me.NumericUpDown24, Me.Label23, Me.NumericUpDown25, Me.Label24, _
            Me.NumericUpDown26, Me.Label25, Me.NumericUpDown27, Me.Label26, Me.NumericUpDown28, Me.Label27, _
            Me.NumericUpDown29, Me.Label57, Me.NumericUpDown2, Me.Label56, Me.NumericUpDown44, Me.Label58, _
            Me.NumericUpDown45, Me.Label59, Me.NumericUpDown46, Me.Label69, Me.TextBox_Note, Me.Label68, _
            Me.TextBox_Fee_Cost_Text, Me.Label4, Me.TextBox_Amount_of_Discount, Me.Label65, Me.TextBox9, _
            Me.Label28, Me.NumericUpDown30, Me.Label29, Me.NumericUpDown31, Me.Label30, Me.NumericUpDown32, _
            Me.Label31, Me.NumericUpDown33, Me.Label45, Me.NumericUpDown34, Me.Label46, Me.NumericUpDown35, _
            Me.Label47, Me.NumericUpDown36, Me.Label48, Me.NumericUpDown37, Me.Label49, Me.NumericUpDown38, _
            Me.Label50, Me.NumericUpDown39, Me.Label51, Me.NumericUpDown40, Me.Label52, Me.NumericUpDown41, _
            Me.Label41, Me.NumericUpDown42, Me.Label53, Me.NumericUpDown43, Me.Label61, Me.NumericUpDown47, _
            Me.Label66, Me.NumericUpDown48, Me.Label6, Me.NumericUpDown49, Me.GroupBox8, Me.GroupBox9})
        Me.Button3.Text = "Save"
        Me.Button1.Text = "Reload"
        Me.Button2.Text = "Close"
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.Controls.AddRange(New Control() {Me.Button3, Me.Button1, Me.Button2})
        Me.FlowLayoutPanel1.Dock = DockStyle.Bottom
        Me.ClientSize = New Size(560, 600)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Text = "Configuration"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class

''' <summary>
''' Lets the user choose a foreground and a background colour as RGB triples and previews them as
''' they change. Six class-level integers hold the current components. Every handler writes to these
''' first, then pushes them to three places that must stay in step: the value text boxes, the
''' trackbars and the preview colours (the sample text box plus one panel per colour). Changes come
''' from trackbar scrolling, the shared colour dialog or the swap label, and Load seeds every
''' control from the field defaults.
''' </summary>
Public Class frm_Main_Program
    'Declarations for defaults and changes.
    Dim Back_R As Integer = 0
    Dim Back_G As Integer = 0
    Dim Back_B As Integer = 160
    ''' <summary>
    ''' Current foreground components, with the same range and startup role as the background
    ''' fields.
    ''' </summary>
    Dim Fore_R As Integer = 250
    Dim Fore_G As Integer = 219
    Dim Fore_B As Integer = 5
    ''' <summary>
    ''' Scratch copy of the old foreground, used only while swapping; between swaps it holds nothing
    ''' meaningful.
    ''' </summary>
    Dim Prev_R As Integer = 0
    Dim Prev_G As Integer = 0
    Dim Prev_B As Integer = 0
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub txt_Color_Sample_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Color_Sample.TextChanged

    End Sub
    ''' <summary>
    ''' Pushes the field defaults into every control so the form opens consistent. The text boxes
    ''' receive the integers through implicit conversion to String, and each trackbar Value
    ''' assignment throws if the default lies outside that trackbar's Minimum..Maximum.
    ''' </summary>
    Private Sub frm_Main_Program_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Code Response to the Form Load (Startup)
        txt_Back_R_Value.Text = Back_R
        txt_Back_G_Value.Text = Back_G
        txt_Back_B_Value.Text = Back_B

        trkbar_Back_R.Value = Back_R
        trkbar_Back_G.Value = Back_G
        trkbar_Back_B.Value = Back_B

        ' The same colour goes to both the sample text box and the swatch panel; three-argument
        ' FromArgb yields a fully opaque colour.
        txt_Color_Sample.BackColor = Color.FromArgb(Back_R, Back_G, Back_B)
        pnl_BackColor.BackColor = Color.FromArgb(Back_R, Back_G, Back_B)

        txt_Fore_R_Value.Text = Fore_R
        txt_Fore_G_Value.Text = Fore_G
        txt_Fore_B_Value.Text = Fore_B

        trkbar_Fore_R.Value = Fore_R
        trkbar_Fore_G.Value = Fore_G
        trkbar_Fore_B.Value = Fore_B

        txt_Color_Sample.ForeColor = Color.FromArgb(Fore_R, Fore_G, Fore_B)
        pnl_ForeColor.BackColor = Color.FromArgb(Fore_R, Fore_G, Fore_B)

    End Sub
    ''' <summary>
    ''' All six Scroll handlers follow one pattern: read the moved trackbar into its field, rebuild
    ''' the whole colour from all three fields of that group, then echo the number into the matching
    ''' text box. The other two components come from the fields, so the fields must never drift from
    ''' the trackbars.
    ''' </summary>
    Private Sub trkbar_Fore_R_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trkbar_Fore_R.Scroll
        'Code Response to the Trackbar Slider
        Fore_R = trkbar_Fore_R.Value
        txt_Color_Sample.ForeColor = Color.FromArgb(Fore_R, Fore_G, Fore_B)
        pnl_ForeColor.BackColor = Color.FromArgb(Fore_R, Fore_G, Fore_B)
        txt_Fore_R_Value.Text = Fore_R
    End Sub
    Private Sub trkbar_Fore_G_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trkbar_Fore_G.Scroll
        'Code Response to the Trackbar Slider
        Fore_G = trkbar_Fore_G.Value
        txt_Color_Sample.ForeColor = Color.FromArgb(Fore_R, Fore_G, Fore_B)
        pnl_ForeColor.BackColor = Color.FromArgb(Fore_R, Fore_G, Fore_B)
        txt_Fore_G_Value.Text = Fore_G
    End Sub
    Private Sub trkbar_Fore_B_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trkbar_Fore_B.Scroll
        'Code Response to the Trackbar Slider
        Fore_B = trkbar_Fore_B.Value
        txt_Color_Sample.ForeColor = Color.FromArgb(Fore_R, Fore_G, Fore_B)
        pnl_ForeColor.BackColor = Color.FromArgb(Fore_R, Fore_G, Fore_B)
        txt_Fore_B_Value.Text = Fore_B
    End Sub
    ''' <summary>
    ''' Background counterpart of the foreground handlers; with the defaults, moving this bar to 200
    ''' previews (200, 0, 160).
    ''' </summary>
    Private Sub trkbar_Back_R_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trkbar_Back_R.Scroll
        'Code Response to the Trackbar Slider
        Back_R = trkbar_Back_R.Value
        txt_Color_Sample.BackColor = Color.FromArgb(Back_R, Back_G, Back_B)
        pnl_BackColor.BackColor = Color.FromArgb(Back_R, Back_G, Back_B)
        txt_Back_R_Value.Text = Back_R
    End Sub
    Private Sub trkbar_Back_G_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trkbar_Back_G.Scroll
        'Code Response to the Trackbar Slider
        Back_G = trkbar_Back_G.Value
        txt_Color_Sample.BackColor = Color.FromArgb(Back_R, Back_G, Back_B)
        pnl_BackColor.BackColor = Color.FromArgb(Back_R, Back_G, Back_B)
        txt_Back_G_Value.Text = Back_G
    End Sub
    Private Sub trkbar_Back_B_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trkbar_Back_B.Scroll
        'Code Response to the Trackbar Slider
        Back_B = trkbar_Back_B.Value
        txt_Color_Sample.BackColor = Color.FromArgb(Back_R, Back_G, Back_B)
        pnl_BackColor.BackColor = Color.FromArgb(Back_R, Back_G, Back_B)
        txt_Back_B_Value.Text = Back_B
    End Sub
    ''' <summary>
    ''' Shows a fixed help message with one OK button and changes no state.
    ''' </summary>
    Private Sub btn_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Help.Click
        'Code Response to the HELP Button Click
        MsgBox("Simply use the slider bars to adjust the RGB values of the Foreground and Background colors.  Use the Color Dialog buttons to access the Windows Color dialog and choose from the Basic and Custom Colors.  Results of your color changes are displayed immediately in the text box and shapes box.", MsgBoxStyle.OkOnly, "HELP for myColor Selector")
    End Sub
    ''' <summary>
    ''' Acts only when the dialog returns OK; Cancel leaves the fields and controls untouched.
    ''' Setting a trackbar's Value in code does not raise Scroll, so the preview colours are
    ''' refreshed explicitly at the end instead of through the Scroll handlers.
    ''' </summary>
    Private Sub btn_Back_ColorDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Back_ColorDialog.Click
        'Choose the Background color from the Color Dialog
        If ColorDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Back_R = ColorDialog.Color.R
            txt_Back_R_Value.Text = Back_R
            trkbar_Back_R.Value = Back_R
            Back_G = ColorDialog.Color.G
            txt_Back_G_Value.Text = Back_G
            trkbar_Back_G.Value = Back_G
            Back_B = ColorDialog.Color.B
            txt_Back_B_Value.Text = Back_B
            trkbar_Back_B.Value = Back_B
            txt_Color_Sample.BackColor = Color.FromArgb(Back_R, Back_G, Back_B)
            pnl_BackColor.BackColor = Color.FromArgb(Back_R, Back_G, Back_B)
        End If
    End Sub
    ''' <summary>
    ''' Same flow for the foreground. It shares the one ColorDialog component with the background
    ''' button, whose Color property carries over from the last pick.
    ''' </summary>
    Private Sub btn_Fore_ColorDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Fore_ColorDialog.Click
        'Choose the Foreground color from the Color Dialog
        If ColorDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Fore_R = ColorDialog.Color.R
            txt_Fore_R_Value.Text = Fore_R
            trkbar_Fore_R.Value = Fore_R
            Fore_G = ColorDialog.Color.G
            txt_Fore_G_Value.Text = Fore_G
            trkbar_Fore_G.Value = Fore_G
            Fore_B = ColorDialog.Color.B
            txt_Fore_B_Value.Text = Fore_B
            trkbar_Fore_B.Value = Fore_B
            txt_Color_Sample.ForeColor = Color.FromArgb(Fore_R, Fore_G, Fore_B)
            pnl_ForeColor.BackColor = Color.FromArgb(Fore_R, Fore_G, Fore_B)
        End If
    End Sub
    ''' <summary>
    ''' Shows a fixed informational message with one OK button; no fields are touched.
    ''' </summary>
    Private Sub btn_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_About.Click
        MsgBox("'myColor Selector' was developed as a simple and fast utility to determine the proper combinations of colors for both text displays and graphics images.  'myColor Selector' is an original and copyrighted work of the artist Bluepine (Jordan Avery). Copyright (c) 2007-2011, Bluepine.  All Rights Reserved." & vbCr & vbCr & "Users MAY share, copy and distribute unmodified copies of the myColor Selector application to others by any legally acceptable means but at no cost whatsoever to the recipient (including, but not limited to, transfer, duplication, downloading or media reproduction like CD/DVD/BluRay)." & vbCr & vbCr & "Users MAY NOT reverse engineer, modify or create derivative products of this app." & vbCr & vbCr & "Visit www.bluepine.example for many other interesting and useful products.", MsgBoxStyle.OkOnly, "ABOUT for myColor Selector")
    End Sub
    ''' <summary>
    ''' Exchanges the two colours through the Prev fields, then refreshes every control of both
    ''' groups as Load does. With the defaults, foreground (250, 219, 5) and background (0, 0, 160)
    ''' become foreground (0, 0, 160) and background (250, 219, 5).
    ''' </summary>
    Private Sub lbl_Swap_ForeBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Swap_ForeBack.Click
        'Swap Foreground and Background colors
        Prev_R = Fore_R
        Prev_G = Fore_G
        Prev_B = Fore_B
        ' The foreground must already be saved in Prev here, or the background copy would
        ' overwrite it and both colours would end up equal.
        Fore_R = Back_R
        Fore_G = Back_G
        Fore_B = Back_B
        Back_R = Prev_R
        Back_G = Prev_G
        Back_B = Prev_B
        ' Both groups are redrawn because both changed; these Value assignments trigger no Scroll
        ' handler.
        txt_Back_R_Value.Text = Back_R
        txt_Back_G_Value.Text = Back_G
        txt_Back_B_Value.Text = Back_B
        trkbar_Back_R.Value = Back_R
        trkbar_Back_G.Value = Back_G
        trkbar_Back_B.Value = Back_B
        txt_Color_Sample.BackColor = Color.FromArgb(Back_R, Back_G, Back_B)
        pnl_BackColor.BackColor = Color.FromArgb(Back_R, Back_G, Back_B)
        txt_Fore_R_Value.Text = Fore_R
        txt_Fore_G_Value.Text = Fore_G
        txt_Fore_B_Value.Text = Fore_B
        trkbar_Fore_R.Value = Fore_R
        trkbar_Fore_G.Value = Fore_G
        trkbar_Fore_B.Value = Fore_B
        txt_Color_Sample.ForeColor = Color.FromArgb(Fore_R, Fore_G, Fore_B)
        pnl_ForeColor.BackColor = Color.FromArgb(Fore_R, Fore_G, Fore_B)
    End Sub
End Class

' Sets up the main ribbon form: the constructor resets its lists, counters, strings and option
' tables, then applies the skin around designer initialization. LOADSETTINGS fills four option
' tables from General_Settings, each keyed by Description and holding one value column. It then
' adds keys from a tilde-separated file beside the executable to the first table only, and
' database rows win on shared keys.
Imports DevExpress.XtraEditors
Imports SelnoNix.sp_Forms
Imports SelnoNix.General_Class
Imports SelnoNix.TAMILCOMM
Imports DevExpress.XtraReports.UI

Partial Public Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Property CollapseMinimizedRibbon As Boolean


    Public Sub New()
        ValidDate = ""
        EnterPrice = 0
        PreviewTABOBject = New PrintPreviewDialog
        TAMIL = New Hashtable
        ENGLISH = New Hashtable
        ArrWordList = New Hashtable
        tArrWordList = New Hashtable
        MVNo = ""
        PurchaseList = New ArrayList
        SalesList = New ArrayList
        InventoryList = New ArrayList
        ProductionList = New ArrayList
        CashList = New ArrayList
        P_NO = 0
        I_NO = 0
        s_NO = 0
        C_NO = 0
        PR_NO = 0
        SalesFNO = 0
        Company_Prefix = ""
        PurchaseFNO = 0
        InventoryFNO = 0
        ProductionFNO = 0
        CashFNO = 0
        Current_Grid_Form = ""
        PRINTER_PATH = Application.StartupPath & "\PRINTER_NAME.TXT"
        GENERAL_OPTIONS_1 = New Hashtable
        GENERAL_OPTIONS_2 = New Hashtable
        GENERAL_OPTIONS_3 = New Hashtable
        GENERAL_OPTIONS_4 = New Hashtable
        Address = ""
        City = ""
        Licence = ""
        STOPCLOSE = False
        M_Constr = ""
        PrinterArrayList = New ArrayList
        ATS = New ArrayList
        HTS = New Hashtable
        MNU_Click = New Hashtable
        Companywise = 0
        ' Skins are set up before InitializeComponent so controls are created with the skin
        ' already active, and the gallery is filled only after InitializeComponent has run.
        InitSkins()
        InitializeComponent()
        InitSkinGallery()
    End Sub

    Sub InitSkins()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.UserSkins.BonusSkins.Register()
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("DevExpress Style")
    End Sub

    Private Sub InitSkinGallery()
        DevExpress.XtraBars.Helpers.SkinHelper.InitSkinGallery(SK_SKINS, True)
    End Sub


    Public Sub LOADSETTINGS()
        ' Clearing first lets repeated calls reload the tables, because Hashtable.Add throws on a
        ' key that is already present.
        General_Class.Update_Database()
        GENERAL_OPTIONS_1.Clear()
        GENERAL_OPTIONS_2.Clear()
        GENERAL_OPTIONS_3.Clear()
        GENERAL_OPTIONS_4.Clear()
        Dim DT As New DataTable
        DT = General_Class.Get_Datatable("SELECT Description ,isNull(Value1,'') AS Value1,isNull(Value2,'') AS Value2,isNull(Value3,'') AS Value3,isNull(Value4,'') AS Value4  FROM General_Settings")
        ' A repeated Description makes Add throw here, outside any Try, leaving the tables partly
        ' filled.
        For I = 0 To DT.Rows.Count - 1
            GENERAL_OPTIONS_1.Add(DT.Rows(I).Item(0), DT.Rows(I).Item(1))
            GENERAL_OPTIONS_2.Add(DT.Rows(I).Item(0), DT.Rows(I).Item(2))
            GENERAL_OPTIONS_3.Add(DT.Rows(I).Item(0), DT.Rows(I).Item(3))
            GENERAL_OPTIONS_4.Add(DT.Rows(I).Item(0), DT.Rows(I).Item(4))

        Next

        Dim GENERALDATA As String = ""
        Try
            ' A missing or unreadable file is ignored, so GENERALDATA stays empty and splits into
            ' one entry with no comma, which adds nothing.
            Dim SR As New IO.StreamReader(Application.StartupPath & "\zgeneraloption.telvirix")
            GENERALDATA = SR.ReadToEnd.ToString
            SR.Close()
        Catch ex As Exception

        End Try

        Try
            Dim GenDets() As String = GENERALDATA.Split("~"c)
            For I = 0 To GenDets.Length - 1
                ' For example, "A,1~B,2" adds A as 1 and B as 2; the comma check also guarantees
                ' that ftr(1) exists.
                If GenDets(I).Contains(",") Then
                    Dim ftr() As String = GenDets(I).Split(","c)
                    ' Text after a second comma is dropped. A key that is already present keeps
                    ' its existing value, and later entries are still read.
                    If Not GENERAL_OPTIONS_1.ContainsKey(ftr(0)) Then
                        GENERAL_OPTIONS_1.Add(ftr(0), ftr(1))
                    End If
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

End Class

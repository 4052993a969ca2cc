' State that the forms and mdl_basic_ini share: texts, settings, materials, licence, trial and order values.
Module mdl_basic_var

    ''' <summary>
    ''' Folder under the user's roaming application data that holds the settings files; the tests
    ''' read order.ini from here.
    ''' </summary>
    Public sAppDataFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\LORMELIN"

    Public bFillMode As Boolean
    Public bFindMat As Boolean
    Public bLic_STE_CheckError As Boolean
    Public bLic_STE_Expired As Boolean
    Public bLicWriteError As Boolean
    Public bLoadLast As Boolean
    Public bMatChanged As Boolean
    Public bMatWindow_maximized As Boolean
    ''' <summary>
    ''' Set by the activation form to the result of its check: False on opening, and it stays False
    ''' on cancel.
    ''' </summary>
    Public bRegSuccess As Boolean
    Public bS_EditMode As Boolean
    Public bSetAutoUpdateCheck As Boolean
    ''' <summary>
    ''' True while the program runs as a trial. Check_Version clears it only for a matching stored
    ''' key, and the activation form derives bRegSuccess from it.
    ''' </summary>
    Public bShareware As Boolean
    Public bShowFavsOnly As Boolean
    Public bUserMat As Boolean
    Public dMat_Basisdicke As Decimal
    Public dMat_Re_Rm_Nabe As Decimal
    Public dMat_Re_Rm_PF As Decimal
    Public dMat_Re_Rm_Welle As Decimal
    Public dMat_S_Nabe As Decimal
    Public dMat_S_PF As Decimal
    Public dMat_S_Welle As Decimal
    ''' <summary>
    ''' Last column index and last row index, not counts, of the table DB_Load read into sDB_Field;
    ''' rows is -1 after an empty file.
    ''' </summary>
    Public iDB_Field_SpaltenCount As Integer
    Public iDB_Field_ZeilenCount As Integer
    Public iDBIndex As Integer
    Public iDec As Integer
    Public iInfoScreen As Integer
    Public iLKey As Integer
    ''' <summary>
    ''' A Visual Basic array bound is the upper index, so (59) gives 60 entries, one for each of the
    ''' 60 columns of sMat and sDB_Field.
    ''' </summary>
    Public iMat_ColWidth(59) As Integer
    Public iMat_Destination As Integer
    Public iMat_Index_Nabe As Integer
    Public iMat_Index_PF As Integer
    Public iMat_Index_Welle As Integer
    Public iMatAnz As Integer
    Public iMatColAnz As Integer
    Public iMatWindow_height As Integer
    Public iMatWindow_width As Integer
    Public iPass As Integer
    Public lDateDiff As Long
    ''' <summary>
    ''' Work table shared by DB_Load and DB_Save: rows 0 to 999, fields 0 to 59.
    ''' </summary>
    Public sDB_Field(999, 59) As String
    Public sErfKey As String = ""
    Public sFindString As String = ""
    Public sFName As String = ""
    Public sInfo_cB(99, 3) As String
    Public sInfo_S(99, 2) As String
    ''' <summary>
    ''' Filled from the activation form before SW_Register runs, which stores them and saves the
    ''' order data with name and number.
    ''' </summary>
    Public sKdName As String = ""
    Public sKdName7 As String = ""
    Public sKdNr As String = ""
    Public sKey(2) As String
    Public sLangOld As String = ""
    Public sLicenseDate As String = ""
    Public sLicenseDate2 As String = ""
    Public sLicenseKey As String = ""
    Public sLicNr As String = ""
    Public sLX_General(99) As String
    Public sLX_GeoLabel(99) As String
    Public sLX_InputLabel(99) As String
    Public sLX_Main_Header_Label_Buttons(99) As String
    Public sLX_Main_MenuBar(99) As String
    Public sLX_Main_ToolBar(99) As String
    Public sLX_Mat_Buttons(99) As String
    Public sLX_Mat_DGV_Columns(99) As String
    Public sLX_Mat_Header_Label(99) As String
    Public sLX_Mat_MenuStrip(99) As String
    Public sLX_Mat_ToolStrip(99) As String
    Public sLX_MatLabel(99) As String
    ''' <summary>
    ''' Message texts by number and part; the activation form uses part 1 as the title and part 2 as
    ''' the body, for example with 115 and 116.
    ''' </summary>
    Public sLX_MSG(199, 9) As String
    Public sLX_OrderAssistant(99) As String
    Public sLX_PDescr(99) As String
    Public sLX_PrintProject(99) As String
    Public sLX_Register_Header_Label_Buttons(99) As String
    Public sLX_Results(99) As String
    Public sLX_Settings_Header_Label_Buttons(99) As String
    Public sMat(999, 59) As String
    Public sMatFav(999, 1) As String
    Public sMatPath As String = ""
    ''' <summary>
    ''' Order address values shared by the order form, Order_Load and Order_Save: the form copies
    ''' them in on load and back on OK.
    ''' </summary>
    Public sOA_Anrede As String = ""
    Public sOA_City As String = ""
    Public sOA_Company As String = ""
    Public sOA_Country As String = ""
    Public sOA_Email As String = ""
    Public sOA_KdNr As String = ""
    Public sOA_Name As String = ""
    Public sOA_Register As String = ""
    Public sOA_Street As String = ""
    Public sOA_Vorname As String = ""
    Public sOA_ZIP As String = ""
    Public sPDescr(5) As String
    Public sProdKey As String = ""
    Public sProductID As String = ""
    ''' <summary>
    ''' Four recent project paths, with the newest at index 0.
    ''' </summary>
    Public sRecent4(3) As String
    Public sSerialNoReg As String = ""
    Public sUserMat_Nabe(5) As String
    Public sUserMat_PF(5) As String
    Public sUserMat_Welle(5) As String
    ''' <summary>
    ''' Price texts that the order form shows read-only; the form never writes them back.
    ''' </summary>
    Public sVC_NN As String = ""
    Public sVC_Post As String = ""
    Public sVC_Price As String = ""
    Public sVC_UPrice As String = ""
    Public sXKey As String = ""

End Module

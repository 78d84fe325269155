Module MdlDeclareGlobalVariables
    Public g_price As String
    Public g_specimen As String
    Public g_vernum As String
    ''' <summary>
    ''' MdlRegProg1 asks for a product key only when this is 2 or more.
    ''' </summary>
    Public g_reprog As Integer
    Public g_security1 As String
    Public g_picture As String
    ' Species chosen in FrmSpecies, copied into the record by FrmDiary_Activated
    Public g_species As String
    Public g_habitat As String
    Public g_bait As String
    Public g_shorecaught As String
    Public g_boatcaught As String
    Public g_description As String
    Public g_image As System.Drawing.Image
    Public g_image2 As System.Drawing.Image
    ' Location chosen in FrmLocation
    Public g_location As String
    Public g_locationnum As Integer
    Public g_satnavs As String
    Public g_gridrefs As String
    Public g_shoreboat As String
    ' Values carried to another record by FrmDiary's check boxes
    Public g_locations As String
    Public g_ShoreOrBoat As String
    Public g_reclocation As String
    Public g_recnopaste As String
    Public g_baits As String
    Public g_tideheight As String
    Public g_tidestate As String
    Public g_speed As String
    Public g_direction As String
    Public g_state As String
    Public g_air As String
    Public g_water As String
    Public g_barom As String
    Public g_general As String
    Public g_dates As String
    ' 1 while the bait drop list is being edited
    Public g_editdrop As Integer
    ' FrmDiary.Label1 asks FrmLocation for the details of location g_recno
    Public g_details As Boolean
    Public g_recno As String
    Public g_printrec As String
    Public g_user1 As String
    Public g_user2 As String
    ' Picture search address: g_google1 & name & g_google3
    Public g_google1 As String
    Public g_google2 As String
    Public g_google3 As String
End Module

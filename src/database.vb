Public Class database
    ''' <summary>
    ''' Layout of one camera row. Fields declared with Dim inside a Structure are Public, so callers
    ''' read them directly. In every row, device_w is resolution_x_w times pixel_size and device_h
    ''' is resolution_y_h times pixel_size: for row 0, 752 × 0.006 = 4.512, stored as 4.51, and 480
    ''' × 0.006 = 2.88.
    ''' </summary>
    Public Structure Camera_Basic
        Dim id As Integer
        Dim discription As String
        Dim resolution_y_h As Integer
        Dim resolution_x_w As Integer
        Dim pixel_size As Double
        Dim device_format_x As Double
        Dim device_format_y As Double
        Dim device_w As Double
        Dim device_h As Double
        Dim compact As Boolean
    End Structure

    ''' <summary>
    ''' Layout of one C-mount lens row. In every row, delta_H equals H1 minus H2 to within 0.1: for
    ''' row 1, 35.2 − 6.0 = 29.2. The value is passed in, not computed, so editing H1 or H2 leaves
    ''' delta_H unchanged.
    ''' </summary>
    Public Structure Device_CMOUNT_Basic
        Dim id As Integer
        Dim discription As String
        Dim f_in_discription As Double
        Dim articel_pentax As String
        Dim f_focal_length_Flyer As Double
        Dim Optical_Path_Length_l As Double
        Dim Total_length_d As Double
        Dim H1 As Double
        Dim H2 As Double
        Dim delta_H As Double
        Dim dC As Double
        Dim max_object_dist As Integer
        Dim min_object_dist As Integer
        Dim dVK As Double
        Dim VGA As Boolean
        Dim mp_1_2 As Boolean
        Dim mp_2 As Boolean
    End Structure

    Public Structure Device_COMPACT_Basic
        Dim id As Integer
        Dim discription As String
        Dim f_focal_length_Flyer As Double
        Dim MAD_Toleranz As Integer
        Dim MOD_Toleranz As Integer
        Dim max_object_dist As Double
        Dim min_object_dist As Double
        Dim GvH1 As Double
    End Structure

    ''' <summary>
    ''' Same fields as Device_COMPACT_Basic but a separate type, so its rows live in their own list
    ''' and the two types cannot be mixed in one List.
    ''' </summary>
    Public Structure Device_COMPACT_Profi
        Dim id As Integer
        Dim discription As String
        Dim f_focal_length_Flyer As Double
        Dim MAD_Toleranz As Integer
        Dim MOD_Toleranz As Integer
        Dim max_object_dist As Double
        Dim min_object_dist As Double
        Dim GvH1 As Double
    End Structure

    ''' <summary>
    ''' Layout of one spacer row, with amount as an Integer count and sizee as a Double.
    ''' </summary>
    Public Structure Spacer_Basic
        Dim id As Integer
        Dim amount As Integer
        Dim discription As String
        Dim sizee As Double
    End Structure

    ''' <summary>
    ''' All five lists are shared across the application and are only ever appended to. A row's
    ''' index matches its id only if Create runs once, on empty lists.
    ''' </summary>
    Public Shared ALL_Camera As New List(Of Camera_Basic)
    Public Shared ALL_CMOUNT As New List(Of Device_CMOUNT_Basic)
    Public Shared ALL_COMPACT As New List(Of Device_COMPACT_Basic)
    Public Shared ALL_COMPACT_Profi As New List(Of Device_COMPACT_Profi)
    Public Shared ALL_Spacer As New List(Of Spacer_Basic)

    ''' <summary>
    ''' Three counters: index 0 for C-mount, 1 for compact and 2 for compact Profi. Create sets each
    ''' to -1 and each import adds one, so afterwards each holds the highest valid index for its
    ''' list: 8, 1 and 1. Camera and spacer imports do not touch these counters.
    ''' </summary>
    Public Shared maxID(2) As Integer

    Private Shared stopWatch As New Stopwatch()

    Public Shared ReadOnly distance2 As Double = 100.0#

    ''' <summary>
    ''' VB array bounds are upper indices, so Filter is 1 by 4, Fix has one element, and Camera is 1
    ''' by 23. This Camera array is a separate field from the Camera_Basic list.
    ''' </summary>
    Public Shared Filter(0, 3) As Boolean
    Public Shared Fix(0) As Double
    Public Shared Camera(0, 22) As Double

    Public Shared ReadOnly fovH As Double = 10.0#
    Public Shared ReadOnly fovW As Double = 10.0#
    Public Shared ReadOnly resolution As Double = 1.0#

    Public Shared ReadOnly change_f As Integer = 0

    Public Shared ReadOnly Profi As Boolean = False
    Public Shared ReadOnly CMH As Double = 6.82
    Public Shared ReadOnly dc_mount As Double = 44.2
    Public Shared ReadOnly c_mount_tube_out As Double = 44.0
    Public Shared ReadOnly c_mount_tube_in As Double = 36.0
    Public Shared ReadOnly c_mount_tube_module_out As Double = 12.0
    Public Shared ReadOnly c_mount_tube_module_in As Double = 12.0

    Public Shared ReadOnly lcFovW_min As Double = 2.3
    Public Shared ReadOnly lcFovH_min As Double = 1.8

    Public Shared ReadOnly homepage As String = "https://www.vendor.example/"
    Public Shared ReadOnly mail As String = "mailto:hotline@vendor.example"

    ''' <summary>
    ''' Loads four camera rows with ids 0 to 3 matching their list positions. Only row 0 has compact
    ''' set to True. Like the other Create_ functions, it returns True unconditionally.
    ''' </summary>
    Public Shared Function Create_Camera() As Boolean
        import_Camera(0, "compact", 480, 752, 0.006, 1, 0.638, 4.51, 2.88, True)
        import_Camera(1, "c-mount 0.3", 480, 640, 0.0056, 1.0, 0.75, 3.58, 2.69, False)
        import_Camera(2, "c-mount 1.2", 960, 1280, 0.00375, 1.0, 0.75, 4.8, 3.6, False)
        import_Camera(3, "c-mount 2.0", 1200, 1600, 0.0044, 1.0, 0.75, 7.04, 5.28, False)
        Return True
    End Function

    ''' <summary>
    ''' Loads nine lens rows with ids 0 to 8. Each row passes 0 as max_object_dist and a positive
    ''' value as min_object_dist, such as 200 for row 0. Only row 0 has mp_2 set to False, while VGA
    ''' and mp_1_2 are True in every row.
    ''' </summary>
    Public Shared Function Create_CMOUNT() As Boolean
        'AO000405
        import_Device_CMOUNT(0, "AO000405", 4.2, "FL-HC0416X-VG 1.2/4.2mm", 4.35, 59.3, 61.0, 42.0, 4.4, 37.7, 43.5, 0, 200, 19, True, True, False) 'articl id
        'AO000542
        import_Device_CMOUNT(1, "AO000542", 6.0, "FL-HC0614-2M 1.4/6mm", 6.0, 42.0, 55.0, 35.2, 6.0, 29.2, 37.5, 0, 100, 19.8, True, True, True) 'articl id
        'AO000543
        import_Device_CMOUNT(2, "AO000543", 8.0, "FL-CC0814A-2M 1.4/8mm", 8.0, 51.5, 54.2, 30.3, 8.2, 22.0, 36.7, 0, 100, 24, True, True, True) 'articl id
        'AO000544
        import_Device_CMOUNT(3, "AO000544", 12.0, "FL-CC1214A-2M 1.4/12mm", 12.0, 58.8, 63.2, 32.4, 12.3, 20.1, 45.7, 0, 100, 30.8, True, True, True) 'articl id
        'AO000545
        import_Device_CMOUNT(4, "AO000545", 16.0, "FL-CC1614A-2M 1.4/16mm", 16.0, 43.4, 49.7, 16.2, 16.0, 0.2, 32.2, 0, 100, 33.5, True, True, True) 'articl id
        'AO000546
        import_Device_CMOUNT(5, "AO000546", 25.0, "FL-CC2514A-2M 1.4/25mm", 25.0, 39.9, 55.5, 12.9, 25.6, -12.7, 38.0, 0, 100, 42.6, True, True, True) 'articl id
        'AO000411
        import_Device_CMOUNT(6, "AO000411", 35.0, "FL-CC3516-2M 1.6/35mm", 34.0, 47.1, 52.9, 10.9, 34.0, -23.1, 35.4, 0, 400, 42, True, True, True) 'articl id
        'AO000547
        import_Device_CMOUNT(7, "AO000547", 50.0, "FL-CC5024A-2M 2.4/50mm", 50.0, 51.8, 64.0, 39.5, 48.8, -9.3, 46.2, 0, 300, 24.5, True, True, True) 'articl id
        'AO000413
        import_Device_CMOUNT(8, "AO000413", 75.0, "FL-CC7528-2M 2.8/75mm", 72.8, 77.8, 77.2, 57.4, 72.8, -15.4, 70.1, 0, 700, 19.8, True, True, True) 'articl id
        ' The caller ignores the True returned here, so it carries no information.
        Return True
    End Function

    ''' <summary>
    ''' Two rows with ids 0 and 1. Here min_object_dist is smaller than max_object_dist: for row 0,
    ''' 50 is less than 2000.
    ''' </summary>
    Public Shared Function Create_COMPACT() As Boolean
        import_Device_COMPACT(0, "compact / 10mm", 10.0, 5, 2, 2000.0, 50.0, 17.4)
        import_Device_COMPACT(1, "compact / 16mm", 16.0, 5, 2, 300.0, 70.0, 11.0)
        Return True
    End Function

    ''' <summary>
    ''' Same argument order as Create_COMPACT, but the rows go into ALL_COMPACT_Profi and advance
    ''' maxID(2).
    ''' </summary>
    Public Shared Function Create_COMPACT_Profi() As Boolean
        import_Device_COMPACT_Profi(0, "compact / 12mm", 12.0, 5, 2, 450.0, 50.0, 16.0)
        import_Device_COMPACT_Profi(1, "compact / 16mm", 16.0, 5, 2, 300.0, 100.0, 15.3)
        Return True
    End Function

    ''' <summary>
    ''' Row 0 has the description "Error" and zero size, and sizee rises with id from 0.5 up to 40.
    ''' Several rows share one article description and differ only in amount and sizee.
    ''' </summary>
    Public Shared Function Create_Spacer() As Boolean
        import_Spacer(0, 1, "Error", 0.0)
        import_Spacer(1, 1, "AO000313", 0.5)
        import_Spacer(2, 1, "AO000312", 1.0)
        import_Spacer(3, 1, "AO000175", 5.0)
        import_Spacer(4, 1, "AO000311", 10.0)
        import_Spacer(5, 2, "AO000311", 15.0)
        import_Spacer(6, 1, "AO000311", 20.0)
        import_Spacer(7, 2, "AO000311", 25.0)
        import_Spacer(8, 2, "AO000311", 30.0)
        import_Spacer(9, 3, "AO000311", 35.0)
        import_Spacer(10, 1, "AO000311", 40.0)
        Return True
    End Function

    ''' <summary>
    ''' Resets the counters before loading, because each import increments its counter and the final
    ''' value depends on starting at -1. The load order matters only for the counters, since each
    ''' list is filled by its own import function.
    ''' </summary>
    Public Shared Sub Create()
        maxID(0) = -1
        maxID(1) = -1
        maxID(2) = -1
        Create_Camera()
        Create_CMOUNT()
        Create_COMPACT()
        Create_COMPACT_Profi()
        Create_Spacer()
        ' Runs only after every list has been filled.
        Memory.MemoryFlush("")
    End Sub

    ''' <summary>
    ''' Copies each argument into the field of the same name on a new structure value, appends it to
    ''' ALL_CMOUNT, and advances maxID(0). The id is stored as given and never checked against the
    ''' list position.
    ''' </summary>
    Private Shared Function import_Device_CMOUNT(ByVal id As Integer, ByVal discription As String, ByVal f_in_discription As Double, ByVal articel_pentax As String, ByVal f_focal_length_Flyer As Double, ByVal Optical_Path_Length_l As Double, ByVal Total_length_d As Double, ByVal H1 As Double, ByVal H2 As Double, ByVal delta_H As Double, ByVal dC As Double, ByVal max_object_dist As Integer, ByVal min_object_dist As Integer, ByVal dVK As Double, ByVal VGA As Boolean, ByVal mp_1_2 As Boolean, ByVal mp_2 As Boolean) As Boolean
        Dim entry As Device_CMOUNT_Basic = New Device_CMOUNT_Basic
        entry.id = id
        entry.discription = discription
        entry.f_in_discription = f_in_discription
        entry.articel_pentax = articel_pentax
        entry.f_focal_length_Flyer = f_focal_length_Flyer
        entry.Optical_Path_Length_l = Optical_Path_Length_l
        entry.Total_length_d = Total_length_d
        entry.H1 = H1
        entry.H2 = H2
        entry.delta_H = delta_H
        entry.dC = dC
        entry.max_object_dist = max_object_dist
        entry.min_object_dist = min_object_dist
        entry.dVK = dVK
        entry.VGA = VGA
        entry.mp_1_2 = mp_1_2
        entry.mp_2 = mp_2
        ALL_CMOUNT.Add(entry)
        maxID(0) = maxID(0) + 1
        Return True
    End Function

    ''' <summary>
    ''' Same pattern as import_Device_COMPACT_Profi, but the row goes into ALL_COMPACT and advances
    ''' maxID(1).
    ''' </summary>
    Private Shared Function import_Device_COMPACT(ByVal id As Integer, ByVal discription As String, ByVal f_focal_length_Flyer As Double, ByVal MAD_Toleranz As Integer, ByVal MOD_Toleranz As Integer, ByVal max_object_dist As Double, ByVal min_object_dist As Double, ByVal GvH1 As Double) As Boolean
        Dim entry As Device_COMPACT_Basic = New Device_COMPACT_Basic
        entry.id = id
        entry.discription = discription
        entry.f_focal_length_Flyer = f_focal_length_Flyer
        entry.MAD_Toleranz = MAD_Toleranz
        entry.MOD_Toleranz = MOD_Toleranz
        entry.max_object_dist = max_object_dist
        entry.min_object_dist = min_object_dist
        entry.GvH1 = GvH1
        ALL_COMPACT.Add(entry)
        maxID(1) = maxID(1) + 1
        Return True
    End Function

    Private Shared Function import_Device_COMPACT_Profi(ByVal id As Integer, ByVal discription As String, ByVal f_focal_length_Flyer As Double, ByVal MAD_Toleranz As Integer, ByVal MOD_Toleranz As Integer, ByVal max_object_dist As Double, ByVal min_object_dist As Double, ByVal GvH1 As Double) As Boolean
        Dim entry As Device_COMPACT_Profi = New Device_COMPACT_Profi
        entry.id = id
        entry.discription = discription
        entry.f_focal_length_Flyer = f_focal_length_Flyer
        entry.MAD_Toleranz = MAD_Toleranz
        entry.MOD_Toleranz = MOD_Toleranz
        entry.max_object_dist = max_object_dist
        entry.min_object_dist = min_object_dist
        entry.GvH1 = GvH1
        ALL_COMPACT_Profi.Add(entry)
        maxID(2) = maxID(2) + 1
        Return True
    End Function

    ''' <summary>
    ''' Unlike the lens imports, this function updates no maxID counter, so the camera count comes
    ''' only from ALL_Camera.Count.
    ''' </summary>
    Private Shared Function import_Camera(ByVal id As Integer, ByVal discription As String, ByVal resolution_y_h As Integer, ByVal resolution_x_w As Integer, ByVal pixel_size As Double, ByVal device_format_x As Double, ByVal device_format_y As Double, ByVal device_w As Double, ByVal device_h As Double, ByVal compact As Boolean) As Boolean
        Dim entry As Camera_Basic = New Camera_Basic
        entry.id = id
        entry.discription = discription
        entry.resolution_y_h = resolution_y_h
        entry.resolution_x_w = resolution_x_w
        entry.pixel_size = pixel_size
        entry.device_format_x = device_format_x
        entry.device_format_y = device_format_y
        entry.device_w = device_w
        entry.device_h = device_h
        entry.compact = compact
        ' The structure is a value type, so the list holds its own copy, and later changes to
        ' entry would not reach the list.
        ALL_Camera.Add(entry)
        Return True
    End Function

    ''' <summary>
    ''' Appends one spacer row. Like import_Camera, it keeps no counter and performs no id or size
    ''' checks.
    ''' </summary>
    Private Shared Function import_Spacer(ByVal id As Integer, ByVal amount As Integer, ByVal discription As String, ByVal sizee As Double) As Boolean
        Dim entry As Spacer_Basic = New Spacer_Basic
        entry.id = id
        entry.amount = amount
        entry.discription = discription
        entry.sizee = sizee
        ALL_Spacer.Add(entry)
        Return True
    End Function

End Class

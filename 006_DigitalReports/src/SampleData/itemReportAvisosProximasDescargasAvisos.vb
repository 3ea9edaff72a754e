' Supplies fixed sample data for an AvisosProximasRevisionesDescargas report as a read-only tree
' of nested classes that implement that namespace's interfaces. The shared GetData builds the tree
' from the leaves up. It creates avisos first, then categories that hold aviso arrays, then
' conductor/vehicle entries that hold category arrays, then fleets, and last the report that holds
' the fleet array. Each class stores what its constructor receives and returns it unchanged
' through its properties, so arrays are shared by reference and not copied. Title, SubTitle and
' BreakAfterFleet are constants, the same for every instance.
Namespace SampleData
''' <summary>
''' Root of the sample tree and the type that GetData returns. Its only state is the fleet array.
''' </summary>
Public Class itemReportAvisosProximasDescargasAvisos
    Implements AvisosProximasRevisionesDescargas.IReport

    ''' <summary>
    ''' Holds the caller's array itself, not a copy, so any element replaced through that array
    ''' later also shows up in Flotas. Nothing is checked, so a null array is stored as given.
    ''' </summary>
    Private m_flotas As AvisosProximasRevisionesDescargas.IFlota()

    ''' <summary>
    ''' Stores the argument without validation or copying.
    ''' </summary>
    Public Sub New(ByVal _flotas As AvisosProximasRevisionesDescargas.IFlota())
        m_flotas = _flotas
    End Sub

    ''' <summary>
    ''' Returns the same array object on every call, so a consumer that writes into it changes what
    ''' later readers of this report see.
    ''' </summary>
    Public ReadOnly Property Flotas() As AvisosProximasRevisionesDescargas.IFlota() Implements AvisosProximasRevisionesDescargas.IReport.Flotas
        Get
            Return m_flotas
        End Get
    End Property

    ''' <summary>
    ''' One fleet: a display name plus the conductor/vehicle entries under it, kept in the order of
    ''' the array passed in.
    ''' </summary>
    Public Class itemReportFlotas
        Implements AvisosProximasRevisionesDescargas.IFlota

        Private m_conductorVehiculo As AvisosProximasRevisionesDescargas.IConductorVehiculo()
        Private m_nombre As String

        ''' <summary>
        ''' Stores both arguments unchanged and accepts an empty or null entry array as it is.
        ''' </summary>
        Public Sub New(ByVal _conductorVehiculo As AvisosProximasRevisionesDescargas.IConductorVehiculo(), ByVal _nombre As String)
            m_conductorVehiculo = _conductorVehiculo
            m_nombre = _nombre
        End Sub

        ''' <summary>
        ''' Hands out the stored array itself, like every array property in this tree.
        ''' </summary>
        Public ReadOnly Property ConductorVehiculo() As AvisosProximasRevisionesDescargas.IConductorVehiculo() Implements AvisosProximasRevisionesDescargas.IFlota.ConductorVehiculo
            Get
                Return m_conductorVehiculo
            End Get
        End Property

        Public ReadOnly Property Nombre() As String Implements AvisosProximasRevisionesDescargas.IFlota.Nombre
            Get
                Return m_nombre
            End Get
        End Property

    End Class

    ''' <summary>
    ''' One driver or vehicle line. The class does not tell the two apart; only the description text
    ''' does, as GetData's mix of "conductor" and "vehicle" labels shows.
    ''' </summary>
    Public Class itemReportConductorVehiculo
        Implements AvisosProximasRevisionesDescargas.IConductorVehiculo


        Private m_categorias As AvisosProximasRevisionesDescargas.ICategoria()
        ''' <summary>
        ''' Backs the Descripcion property; the field name and the property name differ but hold the
        ''' same value.
        ''' </summary>
        Private m_description As String

        Public Sub New(ByVal _categorias As AvisosProximasRevisionesDescargas.ICategoria(), ByVal _description As String)
            m_categorias = _categorias
            m_description = _description
        End Sub

        Public ReadOnly Property Descripcion() As String Implements AvisosProximasRevisionesDescargas.IConductorVehiculo.Descripcion
            Get
                Return m_description
            End Get
        End Property

        Public ReadOnly Property Categorias() As AvisosProximasRevisionesDescargas.ICategoria() Implements AvisosProximasRevisionesDescargas.IConductorVehiculo.Categorias
            Get
                Return m_categorias
            End Get
        End Property

    End Class

    ''' <summary>
    ''' A named group of avisos under one conductor/vehicle entry. GetData gives each entry three of
    ''' them: Descargas, Revisiones temporales and Revisiones kms.
    ''' </summary>
    Public Class itemReportCategoria
        Implements AvisosProximasRevisionesDescargas.ICategoria


        Private m_avisos As AvisosProximasRevisionesDescargas.IAviso()
        Private m_nombreCategoria As String

        ''' <summary>
        ''' When GetData passes an itemReportAviso array here, array covariance lets it bind to the
        ''' IAviso() parameter without a copy. The array's runtime element type stays
        ''' itemReportAviso, so writing any other IAviso implementation into m_avisos would raise
        ''' ArrayTypeMismatchException.
        ''' </summary>
        Public Sub New(ByVal _avisos As AvisosProximasRevisionesDescargas.IAviso(), ByVal _nombreCategoria As String)
            m_avisos = _avisos
            m_nombreCategoria = _nombreCategoria
        End Sub

        Public ReadOnly Property NombreCategoria() As String Implements AvisosProximasRevisionesDescargas.ICategoria.NombreCategoria
            Get
                Return m_nombreCategoria
            End Get
        End Property

        ''' <summary>
        ''' Returns the stored array in its original slot order.
        ''' </summary>
        Public ReadOnly Property Avisos() As AvisosProximasRevisionesDescargas.IAviso() Implements AvisosProximasRevisionesDescargas.ICategoria.Avisos
            Get
                Return m_avisos
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Leaf of the tree: one notice with a status text, a send date and a telephone string, all
    ''' fixed at construction.
    ''' </summary>
    Public Class itemReportAviso
        Implements AvisosProximasRevisionesDescargas.IAviso


        Private m_estadoAviso As String
        Private m_fechaEnvio As Date
        Private m_telefono As String

        ''' <summary>
        ''' No validation: any status text, any date in the past or future, and any telephone string
        ''' are stored exactly as passed.
        ''' </summary>
        Public Sub New(ByVal _estadoAviso As String, ByVal _fechaEnvio As Date, ByVal _telefono As String)
            m_estadoAviso = _estadoAviso
            m_fechaEnvio = _fechaEnvio
            m_telefono = _telefono
        End Sub

        ''' <summary>
        ''' Free text. GetData sets it by position in each array, so slot 0 always holds "estado 1",
        ''' slot 1 "estado 2" and slot 2 "estado 3".
        ''' </summary>
        Public ReadOnly Property EstadoAviso() As String Implements AvisosProximasRevisionesDescargas.IAviso.EstadoAviso
            Get
                Return m_estadoAviso
            End Get
        End Property

        ''' <summary>
        ''' Returns the date as stored, including its time part. In GetData that value is Date.Now
        ''' shifted by whole days, so it keeps the clock time of the call.
        ''' </summary>
        Public ReadOnly Property FechaEnvio() As Date Implements AvisosProximasRevisionesDescargas.IAviso.FechaEnvio
            Get
                Return m_fechaEnvio
            End Get
        End Property

        ''' <summary>
        ''' Plain string. GetData fills it with labels such as "tel 1111".
        ''' </summary>
        Public ReadOnly Property Telefono() As String Implements AvisosProximasRevisionesDescargas.IAviso.Telefono
            Get
                Return m_telefono
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Builds the whole sample report: 3 fleets × 3 entries × 3 categories × 3 avisos, giving 81
    ''' avisos in 27 categories under 9 entries. Each aviso array goes to exactly one category, so
    ''' no node is shared between branches. Every call creates a new tree.
    ''' </summary>
    Public Shared Function GetData() As AvisosProximasRevisionesDescargas.IReport

        'primera flota
        Dim avisoSinEnviar1(2) As itemReportAviso

        ' The declaration above has upper bound 2, so it holds three items at indices 0 to 2.
        ' Date.Now is read again in each call, so the three send dates fall one, two and three
        ' days before the moment GetData runs, and they differ from one run to the next.
        avisoSinEnviar1(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 1111")
        avisoSinEnviar1(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 1112")
        avisoSinEnviar1(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 1113")

        '=============================================================
        Dim avisoSinEnviar2(2) As itemReportAviso

        avisoSinEnviar2(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 1121")
        avisoSinEnviar2(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 1122")
        avisoSinEnviar2(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 1123")

        '=============================================================
        Dim avisoSinEnviar3(2) As itemReportAviso

        avisoSinEnviar3(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 1131")
        avisoSinEnviar3(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 1132")
        avisoSinEnviar3(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 1133")

        '=============================================================
        Dim avisoSinEnviar4(2) As itemReportAviso

        ' The four digits in each telephone label follow the item's place in the tree: fleet,
        ' entry, category, item. For example, avisoSinEnviar4 feeds the category named "Descargas
        ' 121", so "tel 1211" means fleet 1, entry 2, category 1, item 1.
        avisoSinEnviar4(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 1211")
        avisoSinEnviar4(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 1212")
        avisoSinEnviar4(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 1213")

        '=============================================================
        Dim avisoSinEnviar5(2) As itemReportAviso

        avisoSinEnviar5(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 1221")
        avisoSinEnviar5(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 1222")
        avisoSinEnviar5(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 1223")

        '=============================================================
        Dim avisoSinEnviar6(2) As itemReportAviso

        avisoSinEnviar6(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 1231")
        avisoSinEnviar6(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 1232")
        avisoSinEnviar6(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 1233")

        '=============================================================
        Dim avisoSinEnviar7(2) As itemReportAviso

        avisoSinEnviar7(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 1311")
        avisoSinEnviar7(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 1312")
        avisoSinEnviar7(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 1313")

        '=============================================================
        Dim avisoSinEnviar8(2) As itemReportAviso

        avisoSinEnviar8(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 1321")
        avisoSinEnviar8(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 1322")
        avisoSinEnviar8(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 1323")

        '=============================================================
        Dim avisoSinEnviar9(2) As itemReportAviso

        avisoSinEnviar9(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 1331")
        avisoSinEnviar9(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 1332")
        avisoSinEnviar9(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 1333")




        'seguna flota
        '=============================================================

        Dim avisoSinEnviar10(2) As itemReportAviso

        ' From here the labels start with 2. These nine arrays feed the categories of the second
        ' fleet's three entries.
        avisoSinEnviar10(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 2111")
        avisoSinEnviar10(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 2112")
        avisoSinEnviar10(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 2113")

        '=============================================================
        Dim avisoSinEnviar11(2) As itemReportAviso

        avisoSinEnviar11(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 2121")
        avisoSinEnviar11(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 2122")
        avisoSinEnviar11(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 2123")

        '=============================================================
        Dim avisoSinEnviar12(2) As itemReportAviso

        avisoSinEnviar12(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 2131")
        avisoSinEnviar12(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 2132")
        avisoSinEnviar12(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 2133")

        '=============================================================
        Dim avisoSinEnviar13(2) As itemReportAviso

        avisoSinEnviar13(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 2211")
        avisoSinEnviar13(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 2212")
        avisoSinEnviar13(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 2213")

        '=============================================================
        Dim avisoSinEnviar14(2) As itemReportAviso

        avisoSinEnviar14(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 2221")
        avisoSinEnviar14(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 2222")
        avisoSinEnviar14(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 2223")

        '=============================================================
        Dim avisoSinEnviar15(2) As itemReportAviso

        avisoSinEnviar15(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 2231")
        avisoSinEnviar15(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 2232")
        avisoSinEnviar15(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 2233")

        '=============================================================
        Dim avisoSinEnviar16(2) As itemReportAviso

        avisoSinEnviar16(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 2311")
        avisoSinEnviar16(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 2312")
        avisoSinEnviar16(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 2313")

        '=============================================================
        Dim avisoSinEnviar17(2) As itemReportAviso

        avisoSinEnviar17(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 2321")
        avisoSinEnviar17(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 2322")
        avisoSinEnviar17(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 2323")

        '=============================================================
        Dim avisoSinEnviar18(2) As itemReportAviso

        avisoSinEnviar18(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 2331")
        avisoSinEnviar18(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 2332")
        avisoSinEnviar18(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 2333")


        'tercer flota
        '=============================================================
        Dim avisoSinEnviar19(2) As itemReportAviso

        ' Avisos for the third fleet, with the same layout and labels starting with 3.
        ' avisoSinEnviar27 is the last one GetData builds.
        avisoSinEnviar19(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 3111")
        avisoSinEnviar19(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 3112")
        avisoSinEnviar19(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 3113")

        '=============================================================
        Dim avisoSinEnviar20(2) As itemReportAviso

        avisoSinEnviar20(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 3121")
        avisoSinEnviar20(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 3122")
        avisoSinEnviar20(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 3123")

        '=============================================================
        Dim avisoSinEnviar21(2) As itemReportAviso

        avisoSinEnviar21(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 3131")
        avisoSinEnviar21(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 3132")
        avisoSinEnviar21(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 3133")

        '=============================================================
        Dim avisoSinEnviar22(2) As itemReportAviso

        avisoSinEnviar22(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 3211")
        avisoSinEnviar22(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 3212")
        avisoSinEnviar22(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 3213")

        '=============================================================
        Dim avisoSinEnviar23(2) As itemReportAviso

        avisoSinEnviar23(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 3221")
        avisoSinEnviar23(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 3222")
        avisoSinEnviar23(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 3223")

        '=============================================================
        Dim avisoSinEnviar24(2) As itemReportAviso

        avisoSinEnviar24(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 3231")
        avisoSinEnviar24(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 3232")
        avisoSinEnviar24(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 3233")

        '=============================================================
        Dim avisoSinEnviar25(2) As itemReportAviso

        avisoSinEnviar25(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 3311")
        avisoSinEnviar25(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 3312")
        avisoSinEnviar25(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 3313")

        '=============================================================
        Dim avisoSinEnviar26(2) As itemReportAviso

        avisoSinEnviar26(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 3321")
        avisoSinEnviar26(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 3322")
        avisoSinEnviar26(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 3323")

        '=============================================================
        Dim avisoSinEnviar27(2) As itemReportAviso

        avisoSinEnviar27(0) = New itemReportAviso("estado 1", Date.Now.AddDays(-1), "tel 3331")
        avisoSinEnviar27(1) = New itemReportAviso("estado 2", Date.Now.AddDays(-2), "tel 3332")
        avisoSinEnviar27(2) = New itemReportAviso("estado 3", Date.Now.AddDays(-3), "tel 3333")

        ' This local shares the class's name. It only holds the root, which is built near the end
        ' of the method.
        Dim itemReportAvisosProximasDescargasAvisos As itemReportAvisosProximasDescargasAvisos

        'Conductor/vehiculo 1
        '=======================================================================
        Dim itemReportCategoria() As itemReportCategoria
        ' ReDim on the unsized array allocates three slots (upper bound 2). The three category
        ' arrays in this block go to the three entries of the first fleet, and the next two blocks
        ' likewise feed the second and third fleets.
        ReDim itemReportCategoria(2)

        ' Slot order is the same in all nine category arrays: 0 is Descargas, 1 is Revisiones
        ' temporales and 2 is Revisiones kms. The three digits in each name are fleet, entry and
        ' category, so "Descargas 111" means fleet 1, entry 1, category 1.
        itemReportCategoria(0) = New itemReportCategoria(avisoSinEnviar1, "Descargas 111")
        itemReportCategoria(1) = New itemReportCategoria(avisoSinEnviar2, "Revisiones temporales 112")
        itemReportCategoria(2) = New itemReportCategoria(avisoSinEnviar3, "Revisiones kms 113")

        Dim itemReportCategoria2() As itemReportCategoria
        ReDim itemReportCategoria2(2)

        itemReportCategoria2(0) = New itemReportCategoria(avisoSinEnviar4, "Descargas 121")
        itemReportCategoria2(1) = New itemReportCategoria(avisoSinEnviar5, "Revisiones temporales 122")
        itemReportCategoria2(2) = New itemReportCategoria(avisoSinEnviar6, "Revisiones kms 123")

        Dim itemReportCategoria3() As itemReportCategoria
        ReDim itemReportCategoria3(2)

        itemReportCategoria3(0) = New itemReportCategoria(avisoSinEnviar7, "Descargas 131")
        itemReportCategoria3(1) = New itemReportCategoria(avisoSinEnviar8, "Revisiones temporales 132")
        itemReportCategoria3(2) = New itemReportCategoria(avisoSinEnviar9, "Revisiones kms 133")

        'Conductor/vehiculo 2
        '=======================================================================
        Dim itemReportCategoria4() As itemReportCategoria
        ReDim itemReportCategoria4(2)

        ' Second fleet's categories, with the same three-slot layout, fed by avisoSinEnviar10 to
        ' 18.
        itemReportCategoria4(0) = New itemReportCategoria(avisoSinEnviar10, "Descargas 211")
        itemReportCategoria4(1) = New itemReportCategoria(avisoSinEnviar11, "Revisiones temporales 212")
        itemReportCategoria4(2) = New itemReportCategoria(avisoSinEnviar12, "Revisiones kms 213")

        Dim itemReportCategoria5() As itemReportCategoria
        ReDim itemReportCategoria5(2)

        itemReportCategoria5(0) = New itemReportCategoria(avisoSinEnviar13, "Descargas 221")
        itemReportCategoria5(1) = New itemReportCategoria(avisoSinEnviar14, "Revisiones temporales 222")
        itemReportCategoria5(2) = New itemReportCategoria(avisoSinEnviar15, "Revisiones kms 223")

        Dim itemReportCategoria6() As itemReportCategoria
        ReDim itemReportCategoria6(2)

        itemReportCategoria6(0) = New itemReportCategoria(avisoSinEnviar16, "Descargas 231")
        itemReportCategoria6(1) = New itemReportCategoria(avisoSinEnviar17, "Revisiones temporales 232")
        itemReportCategoria6(2) = New itemReportCategoria(avisoSinEnviar18, "Revisiones kms 233")

        'conductor/vehiculo 3
        '=======================================================================
        Dim itemReportCategoria7() As itemReportCategoria
        ReDim itemReportCategoria7(2)

        ' Third fleet's categories, fed by avisoSinEnviar19 to 27.
        itemReportCategoria7(0) = New itemReportCategoria(avisoSinEnviar19, "Descargas 311")
        itemReportCategoria7(1) = New itemReportCategoria(avisoSinEnviar20, "Revisiones temporales 312")
        itemReportCategoria7(2) = New itemReportCategoria(avisoSinEnviar21, "Revisiones kms 313")

        Dim itemReportCategoria8() As itemReportCategoria
        ReDim itemReportCategoria8(2)

        itemReportCategoria8(0) = New itemReportCategoria(avisoSinEnviar22, "Descargas 321")
        itemReportCategoria8(1) = New itemReportCategoria(avisoSinEnviar23, "Revisiones temporales 322")
        itemReportCategoria8(2) = New itemReportCategoria(avisoSinEnviar24, "Revisiones kms 323")

        Dim itemReportCategoria9() As itemReportCategoria
        ReDim itemReportCategoria9(2)

        itemReportCategoria9(0) = New itemReportCategoria(avisoSinEnviar25, "Descargas 331")
        itemReportCategoria9(1) = New itemReportCategoria(avisoSinEnviar26, "Revisiones temporales 332")
        itemReportCategoria9(2) = New itemReportCategoria(avisoSinEnviar27, "Revisiones kms 333")


        'conductores/vehiculos
        '=======================================================================
        Dim itemReportConductorVehiculo() As itemReportConductorVehiculo
        ' The slot index fixes the entry order inside each fleet. The first fleet has "conductor",
        ' "vehicle", "conductor"; the other two each have one "conductor" followed by two
        ' "vehicle" entries.
        ReDim itemReportConductorVehiculo(2)

        ' Each entry takes a whole category array built above, so entry 0 of fleet 1 gets
        ' categories 111 to 113.
        itemReportConductorVehiculo(0) = New itemReportConductorVehiculo(itemReportCategoria, "conductor 11")
        itemReportConductorVehiculo(1) = New itemReportConductorVehiculo(itemReportCategoria2, "vehicle 11")
        itemReportConductorVehiculo(2) = New itemReportConductorVehiculo(itemReportCategoria3, "conductor 12")

        Dim itemReportConductorVehiculo2() As itemReportConductorVehiculo
        ReDim itemReportConductorVehiculo2(2)

        itemReportConductorVehiculo2(0) = New itemReportConductorVehiculo(itemReportCategoria4, "conductor 21")
        itemReportConductorVehiculo2(1) = New itemReportConductorVehiculo(itemReportCategoria5, "vehicle 21")
        itemReportConductorVehiculo2(2) = New itemReportConductorVehiculo(itemReportCategoria6, "vehicle 22")

        Dim itemReportConductorVehiculo3() As itemReportConductorVehiculo
        ReDim itemReportConductorVehiculo3(2)

        itemReportConductorVehiculo3(0) = New itemReportConductorVehiculo(itemReportCategoria7, "conductor 31")
        itemReportConductorVehiculo3(1) = New itemReportConductorVehiculo(itemReportCategoria8, "vehicle 31")
        itemReportConductorVehiculo3(2) = New itemReportConductorVehiculo(itemReportCategoria9, "vehicle 32")

        ' The root keeps only this fleet array, and Flotas returns the fleets in its order:
        ' flota1, flota2, flota3.
        Dim itemReportFlotas() As itemReportFlotas
        ReDim itemReportFlotas(2)

        itemReportFlotas(0) = New itemReportFlotas(itemReportConductorVehiculo, "flota1")
        itemReportFlotas(1) = New itemReportFlotas(itemReportConductorVehiculo2, "flota2")
        itemReportFlotas(2) = New itemReportFlotas(itemReportConductorVehiculo3, "flota3")

        ' Wraps the fleets in the root. The return type is the interface, so callers see only
        ' IReport members.
        itemReportAvisosProximasDescargasAvisos = New itemReportAvisosProximasDescargasAvisos(itemReportFlotas)

        Return itemReportAvisosProximasDescargasAvisos

    End Function

    ''' <summary>
    ''' Same text for every instance, whatever fleets were passed in.
    ''' </summary>
    Public ReadOnly Property Title() As String Implements AvisosProximasRevisionesDescargas.IReport.Title
        Get
            Return "Datos de ejemplo"
        End Get
    End Property

    ''' <summary>
    ''' Fixed placeholder subtitle that does not depend on the data.
    ''' </summary>
    Public ReadOnly Property SubTitle() As String Implements AvisosProximasRevisionesDescargas.IReport.SubTitle
        Get
            Return "***"
        End Get
    End Property

    ''' <summary>
    ''' Constant False for every instance, whatever the fleet array holds.
    ''' </summary>
    Public ReadOnly Property BreakAfterFleet() As Boolean Implements AvisosProximasRevisionesDescargas.IReport.BreakAfterFleet
        Get
            Return False
        End Get
    End Property

End Class
End Namespace

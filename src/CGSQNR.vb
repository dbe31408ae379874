''' <summary>
''' Holds eight untyped values, ID, BH, BM, MC, GuiG, JLDW, SL and Descri, each in a private Object
''' field behind a read-write property. Each setter stores the assigned value unchanged and each
''' getter returns its field's stored value, so values pass through untouched and unset fields read
''' as Nothing. Nothing here links these values to other classes or checks their types, so numeric
''' values are stored as whatever type the caller supplied.
''' </summary>
Public Class CGSQNR
    'local variable to hold property value
    Private mvarID As Object
    Private mvarBH As Object
    Private mvarBM As Object
    Private mvarMC As Object
    Private mvarGuiG As Object
    Private mvarJLDW As Object
    ''' <summary>
    ''' SL is Object, so a number assigned here stays boxed in its original numeric type and
    ''' arithmetic on it is late-bound in the caller.
    ''' </summary>
    Private mvarSL As Object
    Private mvarDescri As Object

    Public Property ID() As Object
        Get
            If IsReference(mvarID) Then
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
        Set(value As Object)
            ' Both sides of And are evaluated on every assignment, but the result only chooses
            ' between two identical stores of value.
            If IsReference(value) And TypeOf value Is String = False Then
                mvarID = value
            Else
                mvarID = value
            End If
        End Set
    End Property
    Public Property BH() As Object
        Get
            If IsReference(mvarBH) Then
                BH = mvarBH
            Else
                BH = mvarBH
            End If
        End Get
        Set(value As Object)
            If IsReference(value) And TypeOf value Is String = False Then
                mvarBH = value
            Else
                mvarBH = value
            End If
        End Set
    End Property
    Public Property BM() As Object
        Get
            If IsReference(mvarBM) Then
                BM = mvarBM
            Else
                BM = mvarBM
            End If
        End Get
        Set(value As Object)
            If IsReference(value) And TypeOf value Is String = False Then
                mvarBM = value
            Else
                mvarBM = value
            End If
        End Set
    End Property
    Public Property MC() As Object
        Get
            If IsReference(mvarMC) Then
                MC = mvarMC
            Else
                MC = mvarMC
            End If
        End Get
        Set(value As Object)
            If IsReference(value) And TypeOf value Is String = False Then
                mvarMC = value
            Else
                mvarMC = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' GuiG, like every property here, accepts Nothing, so it is cleared by assigning Nothing.
    ''' </summary>
    Public Property GuiG() As Object
        Get
            If IsReference(mvarGuiG) Then
                GuiG = mvarGuiG
            Else
                GuiG = mvarGuiG
            End If
        End Get
        Set(value As Object)
            If IsReference(value) And TypeOf value Is String = False Then
                mvarGuiG = value
            Else
                mvarGuiG = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' JLDW keeps whatever type it is given; any conversion happens outside this class.
    ''' </summary>
    Public Property JLDW() As Object
        Get
            If IsReference(mvarJLDW) Then
                JLDW = mvarJLDW
            Else
                JLDW = mvarJLDW
            End If
        End Get
        Set(value As Object)
            If IsReference(value) And TypeOf value Is String = False Then
                mvarJLDW = value
            Else
                mvarJLDW = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Like the other getters, SL returns its stored value by assigning to the property name before
    ''' End Get.
    ''' </summary>
    Public Property SL() As Object
        Get
            If IsReference(mvarMC) Then
                SL = mvarSL
            Else
                SL = mvarSL
            End If
        End Get
        Set(value As Object)
            If IsReference(value) And TypeOf value Is String = False Then
                mvarSL = value
            Else
                mvarSL = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Descri reads back exactly what was stored, including Nothing if it was never assigned.
    ''' </summary>
    Public Property Descri() As Object
        Get
            If IsReference(mvarDescri) Then
                Descri = mvarDescri
            Else
                Descri = mvarDescri
            End If
        End Get
        Set(value As Object)
            If IsReference(value) And TypeOf value Is String = False Then
                mvarDescri = value
            Else
                mvarDescri = value
            End If
        End Set
    End Property


End Class

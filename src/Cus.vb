''' <summary>
''' Holds one customer record as nine loosely typed values, each kept in its own private Object
''' field and exposed through a read-write property. Every setter stores the incoming value exactly
''' as given, and every getter returns the stored value, so there is no validation, conversion or
''' rule linking one field to another. Properties are independent and may be set and read in any
''' order, and a field reads back Nothing until it is assigned.
''' </summary>
Public Class Cus
    '本地变量，用于保存属性的值
    Private mvarID As Object
    ''' <summary>
    ''' Because each field is an Object, it can hold a string, a boxed number, an array or Nothing,
    ''' and callers get Object back to cast as they need.
    ''' </summary>
    Private mvarCustomerNumber As Object
    Private mvarCustomerName As Object
    Private mvarPhone As Object
    Private mvarSSFB As Object
    Private mvarCCH As Object
    Private mvarFDJH As Object
    Private mvarSerialNumber As Object
    Private mvarAvatarPath As Object

    Public Property AvatarPath() As Object
        '用于将值赋给对象的属性
        '语法: X.AvatarPath = Form1
        Set(ByVal avForm As Object)
            ' IsReference is True for class instances, strings and arrays, and the TypeOf test
            ' then sends strings to the Else branch. Both branches assign the same value to the
            ' same field, so a path string, a number or Nothing is stored unchanged either way.
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarAvatarPath = avForm
            Else
                mvarAvatarPath = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.AvatarPath
        Get
            ' Assigning to the property name sets the value that Get returns. Both branches return
            ' the field, so an AvatarPath that was never set reads back as Nothing.
            If IsReference(mvarAvatarPath) Then
                AvatarPath = mvarAvatarPath
            Else
                AvatarPath = mvarAvatarPath
            End If
        End Get
    End Property

    Public Property SerialNumber() As Object
        '用于将值赋给对象的属性
        '语法: X.SerialNumber = Form1
        Set(ByVal avForm As Object)
            ' Example: SerialNumber = 42 boxes an Integer, IsReference gives False, the Else
            ' branch stores it, and Get later returns an Object holding Integer 42.
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarSerialNumber = avForm
            Else
                mvarSerialNumber = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.SerialNumber
        Get
            If IsReference(mvarSerialNumber) Then
                SerialNumber = mvarSerialNumber
            Else
                SerialNumber = mvarSerialNumber
            End If
        End Get
    End Property


    Public Property ID() As Object
        '用于将值赋给对象的属性
        '语法: X.ID = Form1
        Set(ByVal avForm As Object)
            ' No uniqueness or type check happens here, so two Cus instances may hold the same ID,
            ' and an ID may be a number or a string.
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarID = avForm
            Else
                mvarID = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.ID
        Get
            If IsReference(mvarID) Then
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
    End Property
    Public Property CustomerNumber() As Object
        '用于将值赋给对象的属性
        '语法: X.CustomerNumber = Form1
        Set(ByVal avForm As Object)
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarCustomerNumber = avForm
            Else
                mvarCustomerNumber = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.CustomerNumber
        Get
            If IsReference(mvarCustomerNumber) Then
                CustomerNumber = mvarCustomerNumber
            Else
                CustomerNumber = mvarCustomerNumber
            End If
        End Get
    End Property
    Public Property CustomerName() As Object
        '用于将值赋给对象的属性
        '语法: X.CustomerName = Form1
        Set(ByVal avForm As Object)
            ' For a string such as "abc", IsReference is True and Not TypeOf ... Is String is
            ' False, so the condition fails and the Else branch stores it, with the same effect as
            ' the Then branch.
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarCustomerName = avForm
            Else
                mvarCustomerName = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.CustomerName
        Get
            If IsReference(mvarCustomerName) Then
                CustomerName = mvarCustomerName
            Else
                CustomerName = mvarCustomerName
            End If
        End Get
    End Property
    ''' <summary>
    ''' Cus.Phone and Employee.Phone are separate properties with separate fields, so setting one
    ''' never changes the other.
    ''' </summary>
    Public Property Phone() As Object
        '用于将值赋给对象的属性
        '语法: X.Phone = Form1
        Set(ByVal avForm As Object)
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarPhone = avForm
            Else
                mvarPhone = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.Phone
        Get
            If IsReference(mvarPhone) Then
                Phone = mvarPhone
            Else
                Phone = mvarPhone
            End If
        End Get
    End Property
    ''' <summary>
    ''' SSFB, FDJH and CCH follow the same store-as-given pattern, and none of them is parsed or
    ''' checked against the others.
    ''' </summary>
    Public Property SSFB() As Object
        '用于将值赋给对象的属性
        '语法: X.SSFB = Form1
        Set(ByVal avForm As Object)
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarSSFB = avForm
            Else
                mvarSSFB = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.SSFB
        Get
            If IsReference(mvarSSFB) Then
                SSFB = mvarSSFB
            Else
                SSFB = mvarSSFB
            End If
        End Get
    End Property
    Public Property FDJH() As Object
        '用于将值赋给对象的属性
        '语法: X.FDJH = Form1
        Set(ByVal avForm As Object)
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarFDJH = avForm
            Else
                mvarFDJH = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.FDJH
        Get
            If IsReference(mvarFDJH) Then
                FDJH = mvarFDJH
            Else
                FDJH = mvarFDJH
            End If
        End Get
    End Property
    Public Property CCH() As Object
        '用于将值赋给对象的属性
        '语法: X.CCH = Form1
        Set(ByVal avForm As Object)
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarCCH = avForm
            Else
                mvarCCH = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.CCH
        Get
            If IsReference(mvarCCH) Then
                CCH = mvarCCH
            Else
                CCH = mvarCCH
            End If
        End Get
    End Property

End Class

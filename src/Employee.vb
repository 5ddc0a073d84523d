''' <summary>
''' Holds one employee record as nineteen loosely typed values, each stored in a private Object
''' field behind a read-write property that stores and returns the value without checking or
''' converting it. The ProgId attribute sets Employee_NET.Employee as the class's COM programmatic
''' identifier, which is used when the assembly is registered for COM interop. The JsonProperty
''' attribute on ID makes Newtonsoft.Json use the key EmployeeId for that property, while the other
''' public properties keep their own names as keys. Properties are independent of one another and
''' can be set and read in any order.
''' </summary>
<System.Runtime.InteropServices.ProgId("Employee_NET.Employee")> Public Class Employee

    '本地变量，用于保存属性的值
    Private mvarID As Object
    ''' <summary>
    ''' Each field stays Nothing until its property is assigned, because nothing in the class gives
    ''' the fields starting values.
    ''' </summary>
    Private mvarEmployeeName As Object
    Private mvarSex As Object
    Private mvarAge As Object
    Private mvarCard As Object
    Private mvarLicense As Object
    Private mvarAddress As Object
    Private mvarPhone As Object
    Private mvarPyTime As Object
    Private mvarLogo As Object
    Private mvarPassword As Object
    Private mvarDegreen As Object
    Private mvarDescri As Object
    Private mvarPMiaoShu As Object
    Private mvarEType As Object
    Private mvarStatus As Object
    Private mvarPosi As Object
    Private mvarUserN As Object
    Private mvarPowers As Object
    ''' <summary>
    ''' Powers stores whatever the caller assigns, such as a string or an array, without parsing it
    ''' into separate entries.
    ''' </summary>
    Public Property Powers() As Object
        '用于将值赋给对象的属性
        '语法: X.Powers = Form1
        Set(ByVal avForm As Object)
            ' VB's And evaluates both sides, so TypeOf runs even when IsReference is False. For 5,
            ' IsReference is False, the condition is False and the Else branch stores the boxed 5.
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarPowers = avForm
            Else
                mvarPowers = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.Powers
        Get
            ' Get returns the field through the property name. Both branches yield the same value,
            ' so only what was last assigned matters.
            If IsReference(mvarPowers) Then
                Powers = mvarPowers
            Else
                Powers = mvarPowers
            End If
        End Get
    End Property
    Public Property UserN() As Object
        '用于将值赋给对象的属性
        '语法: X.UserN = Form1
        Set(ByVal avForm As Object)
            ' For a string such as "abc", the first test is True and Not TypeOf ... Is String is
            ' False, so the Else branch runs, and both branches store the string unchanged.
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarUserN = avForm
            Else
                mvarUserN = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.UserN
        Get
            If IsReference(mvarUserN) Then
                UserN = mvarUserN
            Else
                UserN = mvarUserN
            End If
        End Get
    End Property


    ''' <summary>
    ''' Posi accepts any value, and a later assignment simply replaces the earlier one with no
    ''' record kept of the previous value.
    ''' </summary>
    Public Property Posi() As Object
        '用于将值赋给对象的属性
        '语法: X.Posi = Form1
        Set(ByVal avForm As Object)
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarPosi = avForm
            Else
                mvarPosi = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.Posi
        Get
            If IsReference(mvarPosi) Then
                Posi = mvarPosi
            Else
                Posi = mvarPosi
            End If
        End Get
    End Property


    ''' <summary>
    ''' Status keeps the type it was given, so 1 stays a boxed Integer and "1" stays a String, and
    ''' code that reads it must allow for either.
    ''' </summary>
    Public Property Status() As Object
        '用于将值赋给对象的属性
        '语法: X.Status = Form1
        Set(ByVal avForm As Object)
            ' Assigning Nothing also lands in the field, because both branches store avForm as it
            ' is, so Status can be cleared by setting it to Nothing.
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarStatus = avForm
            Else
                mvarStatus = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.Status
        Get
            If IsReference(mvarStatus) Then
                Status = mvarStatus
            Else
                Status = mvarStatus
            End If
        End Get
    End Property


    ''' <summary>
    ''' EType, like the other properties, has no list of allowed values here, so any code that
    ''' depends on specific values must check them itself.
    ''' </summary>
    Public Property EType() As Object
        '用于将值赋给对象的属性
        '语法: X.EType = Form1
        Set(ByVal avForm As Object)
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarEType = avForm
            Else
                mvarEType = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.EType
        Get
            If IsReference(mvarEType) Then
                EType = mvarEType
            Else
                EType = mvarEType
            End If
        End Get
    End Property
    ''' <summary>
    ''' PMiaoShu and Descri are separate fields, and assigning one never updates the other.
    ''' </summary>
    Public Property PMiaoShu() As Object
        '用于将值赋给对象的属性
        '语法: X.PMiaoShu = Form1
        Set(ByVal avForm As Object)
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarPMiaoShu = avForm
            Else
                mvarPMiaoShu = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.PMiaoShu
        Get
            If IsReference(mvarPMiaoShu) Then
                PMiaoShu = mvarPMiaoShu
            Else
                PMiaoShu = mvarPMiaoShu
            End If
        End Get
    End Property
    Public Property Descri() As Object
        '用于将值赋给对象的属性
        '语法: X.Descri = Form1
        Set(ByVal avForm As Object)
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarDescri = avForm
            Else
                mvarDescri = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.Descri
        Get
            If IsReference(mvarDescri) Then
                Descri = mvarDescri
            Else
                Descri = mvarDescri
            End If
        End Get
    End Property
    ''' <summary>
    ''' Degreen is kept exactly as assigned, with no trimming or case change applied to strings.
    ''' </summary>
    Public Property Degreen() As Object
        '用于将值赋给对象的属性
        '语法: X.Degreen = Form1
        Set(ByVal avForm As Object)
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarDegreen = avForm
            Else
                mvarDegreen = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.Degreen
        Get
            If IsReference(mvarDegreen) Then
                Degreen = mvarDegreen
            Else
                Degreen = mvarDegreen
            End If
        End Get
    End Property
    ''' <summary>
    ''' Password is stored and returned exactly as assigned, and the class has no method that
    ''' compares or transforms it.
    ''' </summary>
    Public Property Password() As Object
        '用于将值赋给对象的属性
        '语法: X.Password = Form1
        Set(ByVal avForm As Object)
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarPassword = avForm
            Else
                mvarPassword = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.Password
        Get
            If IsReference(mvarPassword) Then
                Password = mvarPassword
            Else
                Password = mvarPassword
            End If
        End Get
    End Property
    ''' <summary>
    ''' Logo may hold a path, a byte array or an image object alike, because the field is an Object
    ''' and the setter accepts any value.
    ''' </summary>
    Public Property Logo() As Object
        '用于将值赋给对象的属性
        '语法: X.Logo = Form1
        Set(ByVal avForm As Object)
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarLogo = avForm
            Else
                mvarLogo = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.Logo
        Get
            If IsReference(mvarLogo) Then
                Logo = mvarLogo
            Else
                Logo = mvarLogo
            End If
        End Get
    End Property
    ''' <summary>
    ''' A Date assigned to PyTime is boxed into Object and returned as Object, so callers convert it
    ''' back, for example with CDate, before doing date arithmetic.
    ''' </summary>
    Public Property PyTime() As Object
        '用于将值赋给对象的属性
        '语法: X.PyTime = Form1
        Set(ByVal avForm As Object)
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarPyTime = avForm
            Else
                mvarPyTime = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.PyTime
        Get
            If IsReference(mvarPyTime) Then
                PyTime = mvarPyTime
            Else
                PyTime = mvarPyTime
            End If
        End Get
    End Property
    ''' <summary>
    ''' Employee.Phone is independent of Cus.Phone, and each class keeps its own field even though
    ''' the property names match.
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
    ''' Address keeps multi-line or empty strings as given, and an empty string and Nothing are
    ''' stored as different values.
    ''' </summary>
    Public Property Address() As Object
        '用于将值赋给对象的属性
        '语法: X.Address = Form1
        Set(ByVal avForm As Object)
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarAddress = avForm
            Else
                mvarAddress = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.Address
        Get
            If IsReference(mvarAddress) Then
                Address = mvarAddress
            Else
                Address = mvarAddress
            End If
        End Get
    End Property
    ''' <summary>
    ''' License is stored whole, and nothing splits it or validates its format.
    ''' </summary>
    Public Property License() As Object
        '用于将值赋给对象的属性
        '语法: X.License = Form1
        Set(ByVal avForm As Object)
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarLicense = avForm
            Else
                mvarLicense = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.License
        Get
            If IsReference(mvarLicense) Then
                License = mvarLicense
            Else
                License = mvarLicense
            End If
        End Get
    End Property
    ''' <summary>
    ''' Card is stored as given, so a numeric value and its text form, such as 123 and "123", come
    ''' back with different types.
    ''' </summary>
    Public Property Card() As Object
        '用于将值赋给对象的属性
        '语法: X.Card = Form1
        Set(ByVal avForm As Object)
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarCard = avForm
            Else
                mvarCard = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.Card
        Get
            If IsReference(mvarCard) Then
                Card = mvarCard
            Else
                Card = mvarCard
            End If
        End Get
    End Property
    ''' <summary>
    ''' Age has no range check, so -1, 0 or text such as "n/a" are all stored and returned
    ''' unchanged.
    ''' </summary>
    Public Property Age() As Object
        '用于将值赋给对象的属性
        '语法: X.Age = Form1
        Set(ByVal avForm As Object)
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarAge = avForm
            Else
                mvarAge = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.Age
        Get
            If IsReference(mvarAge) Then
                Age = mvarAge
            Else
                Age = mvarAge
            End If
        End Get
    End Property
    ''' <summary>
    ''' Sex is not restricted to a fixed set of codes here, and any value assigned is returned as
    ''' is.
    ''' </summary>
    Public Property Sex() As Object
        '用于将值赋给对象的属性
        '语法: X.Sex = Form1
        Set(ByVal avForm As Object)
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarSex = avForm
            Else
                mvarSex = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.Sex
        Get
            If IsReference(mvarSex) Then
                Sex = mvarSex
            Else
                Sex = mvarSex
            End If
        End Get
    End Property

    ''' <summary>
    ''' EmployeeName is independent of UserN, so setting one leaves the other unchanged.
    ''' </summary>
    Public Property EmployeeName() As Object
        '用于将值赋给对象的属性
        '语法: X.EmployeeName = Form1
        Set(ByVal avForm As Object)
            If IsReference(avForm) And Not _
                   TypeOf avForm Is String Then
                mvarEmployeeName = avForm
            Else
                mvarEmployeeName = avForm
            End If
        End Set
        '用于从对象中检索属性
        '语法: Debug.Print X.EmployeeName
        Get
            If IsReference(mvarEmployeeName) Then
                EmployeeName = mvarEmployeeName
            Else
                EmployeeName = mvarEmployeeName
            End If
        End Get
    End Property

    ''' <summary>
    ''' The JsonProperty attribute changes only the JSON key. Code still uses ID, but
    ''' Newtonsoft.Json writes this value under EmployeeId and, when deserializing, fills ID from an
    ''' EmployeeId key.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("EmployeeId")> Public Property ID() As Object
        '用于将值赋给对象的属性
        '语法: X.ID = Form1
        Set(ByVal avForm As Object)
            ' This setter works like every other one here, so an ID of 12 or "E12" is stored
            ' unchanged and serialized under EmployeeId.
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
            ' An unassigned ID returns Nothing, which Newtonsoft.Json writes as a null EmployeeId
            ' unless the serializer is set to ignore nulls.
            If IsReference(mvarID) Then
                ID = mvarID
            Else
                ID = mvarID
            End If
        End Get
    End Property


End Class

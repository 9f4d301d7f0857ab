' Builds types at run time inside one in-memory dynamic assembly that each instance creates for
' itself. One kind is a delegate type for a given return and parameter signature, cached by a key
' built from that signature. The other is a small invoker object that stores a DynamicMethod and a
' delegate type and turns them into a delegate bound to a target. A delegate type from
' GetOrCreateDelegateType can be passed with a DynamicMethod to CreateInvokerType. Both calls
' define their types in the same module builder, and the delegate cache is shared across all calls
' on an instance.
Imports System.Reflection.Emit
Imports System.Reflection
Imports System.Text

Friend NotInheritable Class DynamicProxyFactory
    Private _moduleBuilder As ModuleBuilder
    ''' <summary>
    ''' Maps the string from BuildTypeKey to a finished delegate type. A lookup of a missing key
    ''' returns Nothing, and that is how a cache miss is detected.
    ''' </summary>
    Private _typeCache As Hashtable = New Hashtable

    ''' <summary>
    ''' Holds the dynamic assembly's first module, read once in the constructor.
    ''' </summary>
    Public ContainingModule As [Module]

    ''' <summary>
    ''' The GUID name keeps each instance's assembly name unique. Run access keeps the assembly in
    ''' memory only, and False asks the module for no symbol information.
    ''' </summary>
    Public Sub New()

        Dim name As String
        Dim assemblyName As AssemblyName
        Dim assemblyBuilder As AssemblyBuilder

        name = Guid.NewGuid().ToString
        assemblyName = New AssemblyName(name)
        assemblyName.Version = New Version("1.0.0.0")
        assemblyBuilder = AppDomain.CurrentDomain.DefineDynamicAssembly(assemblyName, AssemblyBuilderAccess.Run)
        Me._moduleBuilder = assemblyBuilder.DefineDynamicModule(name, False)

        Me.ContainingModule = Me._moduleBuilder.Assembly.GetModules()(0)

    End Sub

    ''' <summary>
    ''' The cache key ignores the name, so a later call with the same signature but a different name
    ''' returns the type created first, under its first name.
    ''' </summary>
    Friend Function GetOrCreateDelegateType(ByVal name As String, ByVal returnType As Type,
                           ByVal parameterTypes As Type()) As Type

        Dim key As String = BuildTypeKey(returnType, parameterTypes)
        Dim delegateType As Type

        delegateType = _typeCache.Item(key)

        If (delegateType Is Nothing) Then

            delegateType = Me.DefineDelegateType(name, returnType, parameterTypes)
            _typeCache.Item(key) = delegateType

        End If

        Return delegateType

    End Function

    ''' <summary>
    ''' Defines a new sealed type with a GUID name, two private fields, a constructor that fills
    ''' them, and one method. It then returns an instance as Object, built from the given method and
    ''' delegate type.
    ''' </summary>
    Friend Function CreateInvokerType(ByVal method As DynamicMethod,
                        ByVal delegateType As Type) As Object

        Dim typeName As String
        Dim typeBuilder As TypeBuilder
        Dim methodField As FieldBuilder
        Dim typeField As FieldBuilder
        Dim baseConstructor As ConstructorInfo
        Dim il As ILGenerator
        Dim createDelegate As MethodInfo

        typeName = Guid.NewGuid().ToString

        typeBuilder = _moduleBuilder.DefineType(typeName,
                            TypeAttributes.Public Or TypeAttributes.Sealed Or TypeAttributes.AutoClass,
                            GetType(Object))

        ' The field names are the first four characters and the next four characters of the GUID
        ' string. For example, "1a2b3c4d-…" gives "1a2b" and "3c4d".
        methodField = typeBuilder.DefineField(typeName.Substring(0, 4), GetType(DynamicMethod), FieldAttributes.Private)
        typeField = typeBuilder.DefineField(typeName.Substring(4, 4), GetType(Type), FieldAttributes.Private)

        baseConstructor = GetType(Object).GetConstructor(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic,
                                            Nothing, New Type() {}, Nothing)
        ' In this constructor, argument 0 is the new instance, argument 1 is the DynamicMethod and
        ' argument 2 is the delegate Type. The base Object constructor is called first, and then
        ' each argument is stored in its field.
        il = typeBuilder.DefineConstructor(MethodAttributes.Public Or MethodAttributes.HideBySig,
                                    CallingConventions.Standard, {GetType(DynamicMethod), GetType(Type)}).GetILGenerator()
        il.Emit(OpCodes.Ldarg_0)
        il.Emit(OpCodes.Call, baseConstructor)
        il.Emit(OpCodes.Ldarg_0)
        il.Emit(OpCodes.Ldarg_1)
        il.Emit(OpCodes.Stfld, methodField)
        il.Emit(OpCodes.Ldarg_0)
        il.Emit(OpCodes.Ldarg_2)
        il.Emit(OpCodes.Stfld, typeField)
        il.Emit(OpCodes.Ret)

        ' The generated method takes the DynamicMethod's name. It accepts one Object target and
        ' returns a Delegate.
        il = typeBuilder.DefineMethod(method.Name,
                               MethodAttributes.Public Or MethodAttributes.HideBySig,
                               GetType([Delegate]), {GetType(Object)}).GetILGenerator()

        ' DynamicMethod.CreateDelegate(Type, Object) binds the target as the method's first
        ' argument.
        createDelegate = GetType(DynamicMethod).GetMethod("CreateDelegate",
                                                 BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic,
                                                 Nothing, {GetType(Type), GetType(Object)}, Nothing)
        ' Pushes the stored DynamicMethod as the call's instance, then the stored Type, then the
        ' target argument, and makes a virtual call.
        il.Emit(OpCodes.Ldarg_0)
        il.Emit(OpCodes.Ldfld, methodField)
        il.Emit(OpCodes.Ldarg_0)
        il.Emit(OpCodes.Ldfld, typeField)
        il.Emit(OpCodes.Ldarg_1)
        il.Emit(OpCodes.Callvirt, createDelegate)
        il.Emit(OpCodes.Ret)

        ' CreateType finishes the type, and Activator picks the two-argument constructor to match
        ' method and delegateType.
        Return Activator.CreateInstance(typeBuilder.CreateType(), method, delegateType)

    End Function

    ''' <summary>
    ''' Gives the type the minimal delegate shape: an (Object, IntPtr) constructor and an Invoke
    ''' method. Both are marked Runtime, so the CLR supplies their bodies and none is emitted here.
    ''' </summary>
    Private Function DefineDelegateType(ByVal name As String, ByVal returnType As Type,
                         ByVal parameterTypes As Type()) As Type

        Dim typeBuilder As TypeBuilder

        typeBuilder = _moduleBuilder.DefineType(name,
                            TypeAttributes.Public Or TypeAttributes.Sealed Or TypeAttributes.AutoClass,
                            GetType(System.MulticastDelegate))

        typeBuilder.DefineConstructor(MethodAttributes.Public Or MethodAttributes.HideBySig Or MethodAttributes.RTSpecialName,
                             CallingConventions.Standard, {GetType(Object), GetType(IntPtr)}).SetImplementationFlags(MethodImplAttributes.Runtime)

        typeBuilder.DefineMethod("Invoke",
                        MethodAttributes.Public Or MethodAttributes.Virtual Or MethodAttributes.HideBySig Or MethodAttributes.NewSlot,
                        returnType, parameterTypes).SetImplementationFlags(MethodImplAttributes.Runtime)

        Return typeBuilder.CreateType()

    End Function

    ''' <summary>
    ''' Joins the parameter type full names, then the return type's, with no separator. For example,
    ''' (Int32, String) returning Boolean gives "System.Int32System.StringSystem.Boolean". A null
    ''' parameterTypes array throws at Length.
    ''' </summary>
    Private Shared Function BuildTypeKey(ByVal returnType As Type,
                                ByVal parameterTypes As Type()) As String

        Dim builder As StringBuilder
        Dim index As Integer

        ' With no parameters the loop would add nothing, so the return type's name is the whole
        ' key.
        If (parameterTypes.Length = 0) Then

            Return returnType.FullName

        End If

        builder = New StringBuilder()
        index = 0

        Do While (index < parameterTypes.Length)

            builder.Append(parameterTypes(index).FullName)
            index += 1

        Loop

        builder.Append(returnType.FullName)

        Return builder.ToString()

    End Function

End Class

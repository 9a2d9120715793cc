Imports System.Linq.Expressions
Imports System.Reflection
Imports System.Reflection.Emit

Namespace EmitExamples
''' <summary>
''' Builds at run time the type that DynamicType/src/DynamicType.cs models: InternalILMethod and
''' ExecuteILMethod written as IL, ExecuteExpressionTreeMethod compiled from an expression tree.
''' </summary>
Public NotInheritable Class TypeFactory
    ''' <summary>
    ''' Every member is Shared, and the private constructor keeps callers from making instances.
    ''' </summary>
    Private Sub New()

    End Sub

    ''' <summary>
    ''' Each call defines a fresh dynamic assembly, module and public type, fills in three static
    ''' methods that take a writer and a throw flag and return nothing, and only then creates the
    ''' type.
    ''' </summary>
    Public Shared Function GenerateDynamicType() As Type
        ' Run access lets the assembly be executed in memory but not saved.
        Dim assemblyBuilder As AssemblyBuilder = AppDomain.CurrentDomain.DefineDynamicAssembly(
            New AssemblyName("DynamicAssembly"), AssemblyBuilderAccess.Run)
        Dim moduleBuilder As ModuleBuilder = assemblyBuilder.DefineDynamicModule("DynamicModule")
        Dim typeBuilder As TypeBuilder = moduleBuilder.DefineType("DynamicType", TypeAttributes.Public)

        Dim parameterTypes As Type() = {GetType(Action(Of String)), GetType(Boolean)}
        ' The private method is defined first because ExecuteILMethod's body needs its
        ' MethodBuilder as a call target before the type exists.
        Dim internalMethod As MethodBuilder = typeBuilder.DefineMethod("InternalILMethod",
            MethodAttributes.Private Or MethodAttributes.Static, Nothing, parameterTypes)
        EmitInternalILMethod(internalMethod.GetILGenerator())

        Dim executeMethod As MethodBuilder = typeBuilder.DefineMethod("ExecuteILMethod",
            MethodAttributes.Public Or MethodAttributes.Static, Nothing, parameterTypes)
        EmitExecuteILMethod(executeMethod.GetILGenerator(), internalMethod)

        Dim expressionTreeMethod As MethodBuilder = typeBuilder.DefineMethod("ExecuteExpressionTreeMethod",
            MethodAttributes.Public Or MethodAttributes.Static, Nothing, parameterTypes)
        ' CompileToMethod writes the compiled lambda into the still-open builder, so it has to run
        ' before CreateType.
        BuildExpressionTreeMethod().CompileToMethod(expressionTreeMethod)

        Return typeBuilder.CreateType()
    End Function

    Private Shared ReadOnly InvokeWriter As MethodInfo = GetType(Action(Of String)).GetMethod("Invoke")
    Private Shared ReadOnly NewException As ConstructorInfo = GetType(Exception).GetConstructor({GetType(String)})

    ' Pushes the writer and the message, then calls the writer.
    Private Shared Sub EmitWrite(il As ILGenerator, message As String)
        ' The methods are static, so argument 0 is the writer and argument 1 the throw flag.
        il.Emit(OpCodes.Ldarg_0)
        il.Emit(OpCodes.Ldstr, message)
        il.Emit(OpCodes.Callvirt, InvokeWriter)
    End Sub

    ''' <summary>
    ''' Traced with the flag False: Entered, finished successfully, then the inner finally sees
    ''' finished set and writes nothing, then Leaving. With True: Entered, the throw, the inner
    ''' finally writes finished unsuccessfully, the outer finally writes Leaving, and the exception
    ''' goes on to the caller.
    ''' </summary>
    Private Shared Sub EmitInternalILMethod(il As ILGenerator)
        Dim finished As LocalBuilder = il.DeclareLocal(GetType(Boolean))
        Dim noThrow As Label = il.DefineLabel()
        Dim wasFinished As Label = il.DefineLabel()

        il.BeginExceptionBlock()
        il.Emit(OpCodes.Ldc_I4_0)
        il.Emit(OpCodes.Stloc, finished)
        il.BeginExceptionBlock()
        EmitWrite(il, "Entered Emit method.")
        il.Emit(OpCodes.Ldarg_1)
        ' A false flag jumps over the three instructions that build and throw the exception.
        il.Emit(OpCodes.Brfalse, noThrow)
        il.Emit(OpCodes.Ldstr, "Well, that's it for you!")
        il.Emit(OpCodes.Newobj, NewException)
        il.Emit(OpCodes.Throw)
        il.MarkLabel(noThrow)
        EmitWrite(il, "Emit method finished successfully.")
        il.Emit(OpCodes.Ldc_I4_1)
        il.Emit(OpCodes.Stloc, finished)
        il.BeginFinallyBlock()
        il.Emit(OpCodes.Ldloc, finished)
        ' Only a run that reached the success line skips the failure line.
        il.Emit(OpCodes.Brtrue, wasFinished)
        EmitWrite(il, "Emit method finished unsuccessfully.")
        il.MarkLabel(wasFinished)
        il.EndExceptionBlock()
        il.BeginFinallyBlock()
        EmitWrite(il, "Leaving Emit method.")
        il.EndExceptionBlock()
        il.Emit(OpCodes.Ret)
    End Sub

    ''' <summary>
    ''' The call sits in a try whose catch writes the exception's message and then its stack trace,
    ''' so an exception from the inner method stops here and its two lines follow the inner method's
    ''' three.
    ''' </summary>
    Private Shared Sub EmitExecuteILMethod(il As ILGenerator, internalMethod As MethodInfo)
        Dim caught As LocalBuilder = il.DeclareLocal(GetType(Exception))

        il.BeginExceptionBlock()
        il.Emit(OpCodes.Ldarg_0)
        il.Emit(OpCodes.Ldarg_1)
        il.Emit(OpCodes.Call, internalMethod)
        ' The caught exception is on the stack when the catch block starts.
        il.BeginCatchBlock(GetType(Exception))
        ' The exception is stored because it is read twice, and the writer has to be pushed below
        ' it for each call.
        il.Emit(OpCodes.Stloc, caught)
        il.Emit(OpCodes.Ldarg_0)
        il.Emit(OpCodes.Ldloc, caught)
        il.Emit(OpCodes.Callvirt, GetType(Exception).GetProperty("Message").GetGetMethod())
        il.Emit(OpCodes.Callvirt, InvokeWriter)
        il.Emit(OpCodes.Ldarg_0)
        il.Emit(OpCodes.Ldloc, caught)
        il.Emit(OpCodes.Callvirt, GetType(Exception).GetProperty("StackTrace").GetGetMethod())
        il.Emit(OpCodes.Callvirt, InvokeWriter)
        il.EndExceptionBlock()
        il.Emit(OpCodes.Ret)
    End Sub

    ''' <summary>
    ''' Builds the same behaviour as the two IL methods together, with Expression Tree in its lines:
    ''' the inner try/finally, then Leaving, then the catch that writes the message and stack trace.
    ''' </summary>
    Private Shared Function BuildExpressionTreeMethod() As LambdaExpression
        Dim action As ParameterExpression = Expression.Parameter(GetType(Action(Of String)), "action")
        Dim throwEx As ParameterExpression = Expression.Parameter(GetType(Boolean), "throwEx")
        Dim finished As ParameterExpression = Expression.Variable(GetType(Boolean), "finished")
        Dim caught As ParameterExpression = Expression.Variable(GetType(Exception), "e")
        Dim write = Function(message As Expression) Expression.Invoke(action, message)

        ' Every block is Void, so the try bodies and the catch body have the same type.
        Dim inner As Expression = Expression.Block(GetType(Void), {finished},
            Expression.Assign(finished, Expression.Constant(False)),
            Expression.TryFinally(
                Expression.Block(GetType(Void),
                    write(Expression.Constant("Entered Expression Tree method.")),
                    Expression.IfThen(throwEx,
                        Expression.Throw(Expression.[New](NewException,
                                                          Expression.Constant("Well, that's it for you!")))),
                    write(Expression.Constant("Expression Tree method finished successfully.")),
                    Expression.Assign(finished, Expression.Constant(True))),
                Expression.IfThen(Expression.Not(finished),
                    write(Expression.Constant("Expression Tree method finished unsuccessfully.")))))

        ' The catch wraps the try/finally, so Leaving is written before the message, as in the IL
        ' version.
        Dim body As Expression = Expression.TryCatch(
            Expression.TryFinally(inner, write(Expression.Constant("Leaving Expression Tree method."))),
            Expression.Catch(caught, Expression.Block(GetType(Void),
                write(Expression.Property(caught, "Message")),
                write(Expression.Property(caught, "StackTrace")))))

        ' This delegate type matches the builder's signature: writer and flag in, nothing out.
        Return Expression.Lambda(Of Action(Of Action(Of String), Boolean))(body, action, throwEx)
    End Function
End Class
End Namespace

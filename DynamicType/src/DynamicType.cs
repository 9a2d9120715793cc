/*
 * Both public methods report progress of the same guarded sequence through a caller-supplied
 * callback, one through a private helper and one with the same try/finally nesting written inline.
 * The inner finally reports failure only when the success flag was never set, and the outer
 * finally reports leaving whether or not anything threw.
 */
using System;

public class DynamicType
{
    private static void InternalILMethod(Action<string> action, bool throwEx)
    {
        try
        {
            // Set only after the success message, so the finally can tell a normal exit from an
            // exception raised by the throw or by the callback.
            bool finished = false;
            try
            {
                action("Entered Emit method.");
                if (throwEx == true)
                {
                    throw new Exception("Well, that's it for you!");
                }
                action("Emit method finished successfully.");
                finished = true;
            }
            finally
            {
                if (!finished)
                {
                    action("Emit method finished unsuccessfully.");
                }
            }
        }
        finally
        {
            // With throwEx true, the callback receives, in order: entered, unsuccessful, leaving,
            // then the message and stack trace from the caller's catch.
            action("Leaving Emit method.");
        }
    }

    public static void ExecuteILMethod(Action<string> action, bool throwEx)
    {
        try
        {
            InternalILMethod(action, throwEx);
        }
        catch (Exception e)
        {
            action(e.Message);
            action(e.StackTrace);
        }
    }

    public static void ExecuteExpressionTreeMethod(Action<string> action, bool throwEx)
    {
        try
        {
            try
            {
                // The catch below runs only after both finally blocks have reported.
                bool finished = false;
                try
                {
                    action("Entered Expression Tree method.");
                    if (throwEx == true)
                    {
                        throw new Exception("Well, that's it for you!");
                    }
                    action("Expression Tree method finished successfully.");
                    finished = true;
                }
                finally
                {
                    if (!finished)
                    {
                        action("Expression Tree method finished unsuccessfully.");
                    }
                }
            }
            finally
            {
                action("Leaving Expression Tree method.");
            }
        }
        catch (Exception e)
        {
            action(e.Message);
            action(e.StackTrace);
        }
    }
}

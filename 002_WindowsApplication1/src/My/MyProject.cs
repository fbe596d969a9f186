/*
 * Supplies lazily created shared objects: each static property of MyProject returns the instance
 * held by its own ThreadSafeObjectProvider, which builds one object per thread on first read.
 * MyForms keeps a default Form1, recreating it whenever it is missing or disposed, and refuses to
 * build a form type that is already being built on the same thread. Setting Form1 to null disposes
 * the current form, and any other value is rejected. MyWebServices follows the same
 * create-on-demand pattern, but its dispose step only clears the reference.
 */
namespace WindowsApplication1.My;

[global::Microsoft.VisualBasic.HideModuleName()]
[global::System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "8.0.0.0")]
internal static class MyProject
{
    /// <summary>
    /// The object itself lives in a thread-static field of ThreadSafeObjectProvider&lt;T&gt;, so
    /// instances are kept per thread and per type argument, not per provider.
    /// </summary>
    private static readonly ThreadSafeObjectProvider<global::WindowsApplication1.My.MyComputer> m_ComputerObjectProvider = new ThreadSafeObjectProvider<global::WindowsApplication1.My.MyComputer>();
    private static readonly ThreadSafeObjectProvider<global::WindowsApplication1.My.MyApplication> m_AppObjectProvider = new ThreadSafeObjectProvider<global::WindowsApplication1.My.MyApplication>();
    private static readonly ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.User> m_UserObjectProvider = new ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.User>();
    private static ThreadSafeObjectProvider<MyForms> m_MyFormsObjectProvider = new ThreadSafeObjectProvider<MyForms>();
    private static readonly ThreadSafeObjectProvider<MyWebServices> m_MyWebServicesObjectProvider = new ThreadSafeObjectProvider<MyWebServices>();

    [global::System.ComponentModel.Design.HelpKeyword("My.Computer")]
    internal static global::WindowsApplication1.My.MyComputer Computer
    {
        [global::System.Diagnostics.DebuggerHidden()]
        get
        {
            // Two threads reading this property each receive a separate MyComputer.
            return m_ComputerObjectProvider.GetInstance;
        }
    }

    [global::System.ComponentModel.Design.HelpKeyword("My.Application")]
    internal static global::WindowsApplication1.My.MyApplication Application
    {
        [global::System.Diagnostics.DebuggerHidden()]
        get
        {
            // Main's call to Run is the first read on the startup thread, so that call creates the
            // application object used there.
            return m_AppObjectProvider.GetInstance;
        }
    }

    [global::System.ComponentModel.Design.HelpKeyword("My.User")]
    internal static global::Microsoft.VisualBasic.ApplicationServices.User User
    {
        [global::System.Diagnostics.DebuggerHidden()]
        get
        {
            return m_UserObjectProvider.GetInstance;
        }
    }

    [global::System.ComponentModel.Design.HelpKeyword("My.Forms")]
    internal static global::WindowsApplication1.My.MyProject.MyForms Forms
    {
        [global::System.Diagnostics.DebuggerHidden()]
        get
        {
            // MyForms is per thread, so a Form1 reached through this property on another thread is
            // a different form.
            return m_MyFormsObjectProvider.GetInstance;
        }
    }

    [global::System.ComponentModel.Design.HelpKeyword("My.WebServices")]
    internal static global::WindowsApplication1.My.MyProject.MyWebServices WebServices
    {
        [global::System.Diagnostics.DebuggerHidden()]
        get
        {
            return m_MyWebServicesObjectProvider.GetInstance;
        }
    }

    [global::Microsoft.VisualBasic.MyGroupCollection("System.Windows.Forms.Form", "Create__Instance__", "Dispose__Instance__", "My.MyProject.Forms")]
    [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
    internal sealed class MyForms
    {
        /// <summary>
        /// Holds the default form. It stays null until the first read and is set back to null by
        /// Dispose__Instance__.
        /// </summary>
        public global::WindowsApplication1.Form1 m_Form1;

        [global::System.Diagnostics.DebuggerNonUserCode()]
        public global::WindowsApplication1.Form1 Form1
        {
            get
            {
                // A null or disposed field is replaced here, so after a closed and disposed form
                // the next read returns a new Form1.
                this.m_Form1 = Create__Instance__(this.m_Form1);
                return this.m_Form1;
            }

            set
            {
                // Assigning the current value again, including null when no form exists, does
                // nothing.
                if (ReferenceEquals(value, this.m_Form1))
                    return;
                // Only null is accepted, as a request to dispose the current form; any other value
                // throws ArgumentException.
                if (value is not null)
                {
                    throw new global::System.ArgumentException("Property can only be set to Nothing");
                }

                // Execution reaches this point only when value is null and m_Form1 is not, so
                // there is always a form to dispose.
                this.Dispose__Instance__(ref this.m_Form1);
            }
        }

        /// <summary>
        /// Is a per-thread set of the form types under construction, keyed by Type with null
        /// values, and allocated on the thread's first creation.
        /// </summary>
        [global::System.ThreadStatic()]
        private static global::System.Collections.Hashtable m_FormBeingCreated;

        [global::System.Diagnostics.DebuggerHidden()]
        private static T Create__Instance__<T>(T instance) where T : global::System.Windows.Forms.Form, new()
        {
            // A live existing instance is returned unchanged, without touching the guard table.
            if (instance is null || instance.IsDisposed)
            {
                if (m_FormBeingCreated is not null)
                {
                    // A form constructor that reads its own default instance re-enters here while
                    // its type is still registered, and is stopped with InvalidOperationException
                    // instead of recursing without end.
                    if (m_FormBeingCreated.ContainsKey(typeof(T)))
                    {
                        throw new global::System.InvalidOperationException(global::Microsoft.VisualBasic.CompilerServices.Utils.GetResourceString("WinForms_RecursiveFormCreate"));
                    }
                }
                else
                {
                    m_FormBeingCreated = new global::System.Collections.Hashtable();
                }

                // The type is registered before construction so that the nested check above can
                // see it. The finally block removes it on success and on failure alike.
                m_FormBeingCreated.Add(typeof(T), null);
                try
                {
                    // new T() on a type parameter goes through Activator.CreateInstance, so an
                    // exception thrown by the constructor arrives wrapped in
                    // TargetInvocationException.
                    return new T();
                }
                catch (global::System.Reflection.TargetInvocationException ex) when (SetProjectError(ex) && ex.InnerException is not null)
                {
                    // The filter records the exception and SetProjectError always returns true, so
                    // only a non-null InnerException decides whether this catch runs. The
                    // constructor's own exception is then rethrown inside an
                    // InvalidOperationException whose message includes the inner message.
                    string resourceString = global::Microsoft.VisualBasic.CompilerServices.Utils.GetResourceString("WinForms_SeeInnerException", ex.InnerException.Message);
                    throw new global::System.InvalidOperationException(resourceString, ex.InnerException);
                }
                finally
                {
                    // Because the entry is removed even after a failed constructor, a later read
                    // tries again instead of reporting recursion.
                    m_FormBeingCreated.Remove(typeof(T));
                }
            }

            return instance;

            bool SetProjectError(global::System.Exception exception)
            {
                // Stores the exception as the Visual Basic runtime's current error, the one the
                // Err object reports.
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(exception);
                return true;
            }
        }

        [global::System.Diagnostics.DebuggerHidden()]
        private void Dispose__Instance__<T>(ref T instance) where T : global::System.Windows.Forms.Form
        {
            // The Form1 setter calls this only when the field is non-null.
            instance.Dispose();
            // Clearing the ref parameter nulls the caller's own field, here m_Form1, so the next
            // read builds a fresh form.
            instance = null;
        }

        [global::System.Diagnostics.DebuggerHidden()]
        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        public MyForms() : base()
        {
        }

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        public override bool Equals(object o)
        {
            // GetObjectValue boxes a copy of a value-type argument. The comparison is still the
            // reference equality of the base Equals.
            return base.Equals(global::System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(o));
        }

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        public override int GetHashCode()
        {
            return base.GetHashCode();
        }

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        internal new global::System.Type GetType()
        {
            // The new modifier hides GetType rather than overriding it, so this version applies
            // only through a reference typed as MyForms.
            return typeof(global::WindowsApplication1.My.MyProject.MyForms);
        }

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        public override string ToString()
        {
            return base.ToString();
        }
    }

    [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
    [global::Microsoft.VisualBasic.MyGroupCollection("System.Web.Services.Protocols.SoapHttpClientProtocol", "Create__Instance__", "Dispose__Instance__", "")]
    internal sealed class MyWebServices
    {
        [global::System.Diagnostics.DebuggerHidden()]
        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        public override bool Equals(object o)
        {
            return base.Equals(global::System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(o));
        }

        [global::System.Diagnostics.DebuggerHidden()]
        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        public override int GetHashCode()
        {
            return base.GetHashCode();
        }

        [global::System.Diagnostics.DebuggerHidden()]
        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        internal new global::System.Type GetType()
        {
            return typeof(global::WindowsApplication1.My.MyProject.MyWebServices);
        }

        [global::System.Diagnostics.DebuggerHidden()]
        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        public override string ToString()
        {
            return base.ToString();
        }

        [global::System.Diagnostics.DebuggerHidden()]
        private static T Create__Instance__<T>(T instance) where T : new()
        {
            // Creates T only when instance is null. Unlike the forms version, there is no disposed
            // check and no recursion guard.
            if (instance is null)
            {
                return new T();
            }

            return instance;
        }

        [global::System.Diagnostics.DebuggerHidden()]
        private void Dispose__Instance__<T>(ref T instance)
        {
            // Disposes nothing and only resets the caller's reference to its default.
            instance = default;
        }

        [global::System.Diagnostics.DebuggerHidden()]
        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        public MyWebServices() : base()
        {
        }
    }

    [global::System.Runtime.InteropServices.ComVisible(false)]
    [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
    internal sealed class ThreadSafeObjectProvider<T> where T : new()
    {
        /// <summary>
        /// ThreadStatic gives each thread its own copy. Because this is a static field in a generic
        /// class, there is also a separate copy for each T, and every thread starts at default(T).
        /// </summary>
        [global::System.ThreadStatic()]
        private static T m_ThreadStaticValue;

        internal T GetInstance
        {
            [global::System.Diagnostics.DebuggerHidden()]
            get
            {
                // For a class type this creates the object on the first read on each thread and
                // returns the same object on later reads from that thread.
                if (m_ThreadStaticValue is null)
                {
                    m_ThreadStaticValue = new T();
                }

                return m_ThreadStaticValue;
            }
        }

        [global::System.Diagnostics.DebuggerHidden()]
        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        public ThreadSafeObjectProvider() : base()
        {
        }
    }
}

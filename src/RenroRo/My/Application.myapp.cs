/*
 * Supplies the My shortcuts used elsewhere, such as the Computer object whose clipboard FormInfo
 * writes to. Each shortcut property reads a lazily created instance from its own
 * ThreadSafeObjectProvider, so every thread gets its own Computer, Application, User, Forms and
 * WebServices object. MyForms holds one default FormInfo per thread and builds it on first read or
 * after it has been disposed. It also stops a form's constructor from asking for itself, and
 * accepts only null as an assignment, which disposes the form. MyWebServices exposes no service
 * members and only supplies create and dispose helpers.
 */
namespace RenroRo.My;

[global::Microsoft.VisualBasic.CompilerServices.StandardModule]
[global::Microsoft.VisualBasic.HideModuleName()]
[global::System.CodeDom.Compiler.GeneratedCode("MyTemplate", "11.0.0.0")]
internal sealed class MyProject
{
    /// <summary>
    /// The thread-static field lives once per closed generic type, and each provider closes over a
    /// different type. These five providers therefore never share a cached object, though two
    /// providers over the same T would.
    /// </summary>
    private static readonly global::RenroRo.My.MyProject.ThreadSafeObjectProvider<global::RenroRo.My.MyComputer> m_ComputerObjectProvider = new ();

    private static readonly global::RenroRo.My.MyProject.ThreadSafeObjectProvider<global::RenroRo.My.MyApplication> m_AppObjectProvider = new ();

    private static readonly global::RenroRo.My.MyProject.ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.User> m_UserObjectProvider = new ();

    private static global::RenroRo.My.MyProject.ThreadSafeObjectProvider<global::RenroRo.My.MyProject.MyForms> m_MyFormsObjectProvider = new ();

    private static readonly global::RenroRo.My.MyProject.ThreadSafeObjectProvider<global::RenroRo.My.MyProject.MyWebServices> m_MyWebServicesObjectProvider = new ();

    /// <summary>
    /// Devuelve el objeto Computer del proyecto.
    /// </summary>
    [global::System.ComponentModel.Design.HelpKeyword("My.Computer")]
    internal static global::RenroRo.My.MyComputer Computer
    {
        [global::System.Diagnostics.DebuggerHidden()]
        get
        {
            // The first read on a thread creates the MyComputer, and later reads on that thread
            // return the same one.
            return m_ComputerObjectProvider.GetInstance;
        }
    }

    /// <summary>
    /// Devuelve la instancia de aplicación para la aplicación actual o la aplicación de inicio.
    /// </summary>
    [global::System.ComponentModel.Design.HelpKeyword("My.Application")]
    internal static global::RenroRo.My.MyApplication Application
    {
        [global::System.Diagnostics.DebuggerHidden()]
        get
        {
            // MySettings.Default hooks its autosave to the Shutdown event of the instance returned
            // here, which is the one belonging to the calling thread.
            return m_AppObjectProvider.GetInstance;
        }
    }

    /// <summary>
    /// Devuelve la información de usuario para la aplicación actual, que representa las credenciales que utiliza el sistema operativo actual para la ejecución del subproceso.
    /// </summary>
    [global::System.ComponentModel.Design.HelpKeyword("My.User")]
    internal static global::Microsoft.VisualBasic.ApplicationServices.User User
    {
        [global::System.Diagnostics.DebuggerHidden()]
        get
        {
            // The first read on each thread builds the User with its parameterless constructor.
            return m_UserObjectProvider.GetInstance;
        }
    }

    /// <summary>
    /// Devuelve la colección de formularios del proyecto.
    /// </summary>
    [global::System.ComponentModel.Design.HelpKeyword("My.Forms")]
    internal static MyForms Forms
    {
        [global::System.Diagnostics.DebuggerHidden()]
        get
        {
            // Returns the calling thread's MyForms, so FormInfo read on one thread is a different
            // default instance from the one on another thread.
            return m_MyFormsObjectProvider.GetInstance;
        }
    }

    /// <summary>
    /// Convierte nombres de miembro al objeto de servicio Web relacionado con la clase My.WebServices.
    /// </summary>
    /// <returns>
    /// Ejemplo: el valor de retorno para la llamada "My.WebServices.SomeWebService" es equivalente a una llamada al código "New My.SomeWebService()".
    /// </returns>
    /// <remarks>
    /// Cada propiedad devuelve la misma instancia por subproceso.
    /// </remarks>
    [global::Microsoft.VisualBasic.MyGroupCollection("System.Web.Services.Protocols.SoapHttpClientProtocol", "Create__Instance__", "Dispose__Instance__", "")]
    [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
    internal sealed class MyWebServices
    {
        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        [global::System.Diagnostics.DebuggerHidden()]
        public override bool Equals(object o)
        {
            // GetObjectValue passes reference types through unchanged and boxes a copy of a value
            // type. The comparison itself is the inherited reference equality.
            return base.Equals(global::System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(o));
        }

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        [global::System.Diagnostics.DebuggerHidden()]
        public override int GetHashCode()
        {
            return base.GetHashCode();
        }

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        [global::System.Diagnostics.DebuggerHidden()]
        internal new global::System.Type GetType()
        {
            // new hides Object.GetType for callers typed as MyWebServices and returns the same
            // type it would report anyway.
            return typeof(global::RenroRo.My.MyProject.MyWebServices);
        }

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        [global::System.Diagnostics.DebuggerHidden()]
        public override string ToString()
        {
            return base.ToString();
        }

        [global::System.Diagnostics.DebuggerHidden()]
        private static T Create__Instance__<T>(T instance) 
            where T: new()
        {
            // Reuses a non-null instance; otherwise it builds one with the parameterless
            // constructor that the new() constraint requires.
            if (instance is null)
            {
                return new T();
            }
            else
            {
                return instance;
            }
        }

        [global::System.Diagnostics.DebuggerHidden()]
        private void Dispose__Instance__<T>(ref T instance)
        {
            // Only drops the reference; unlike the MyForms version, it calls no Dispose.
            instance = default;
        }

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        [global::System.Diagnostics.DebuggerHidden()]
        public MyWebServices()
        {
        }
    }

    /// <summary>
    /// Devuelve el objeto WebServices exclusivo para este proyecto.
    /// </summary>
    [global::System.ComponentModel.Design.HelpKeyword("My.WebServices")]
    internal static MyWebServices WebServices
    {
        [global::System.Diagnostics.DebuggerHidden()]
        get
        {
            return m_MyWebServicesObjectProvider.GetInstance;
        }
    }
    
    [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
    [global::Microsoft.VisualBasic.MyGroupCollection("System.Windows.Forms.Form", "Create__Instance__", "Dispose__Instance__", "My.MyProject.Forms")]
    internal sealed class MyForms
    {

        /// <summary>
        /// ThreadStatic keeps the set of forms under construction per thread. It is null on each
        /// thread until that thread first creates a form.
        /// </summary>
        [global::System.ThreadStatic()]
        private static global::System.Collections.Hashtable m_FormBeingCreated;

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        public global::RenroRo.FormInfo m_FormInfo;

        public global::RenroRo.FormInfo FormInfo
        {
            get
            {
                // The result is written back, so a form created or recreated here becomes the
                // cached default.
                m_FormInfo = Create__Instance__(m_FormInfo);
                return m_FormInfo;
            }

            set
            {
                // Assigning the current value does nothing, and that includes null when nothing is
                // cached. Any other non-null form is rejected. Null disposes the cached form and
                // clears the field.
                if (ReferenceEquals(value, m_FormInfo) == false)
                {
                    if (value is not null)
                    {
                        throw new global::System.ArgumentException("Property can only be set to Nothing");
                    }

                    Dispose__Instance__(ref m_FormInfo);
                }
            }
        }

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        public override bool Equals(object o)
        {
            return base.Equals(global::System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(o));
        }

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        public override int GetHashCode()
        {
            return base.GetHashCode();
        }

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        internal new System.Type GetType()
        {
            return typeof(global::RenroRo.My.MyProject.MyForms);
        }

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        public override string ToString()
        {
            return base.ToString();
        }

        [global::System.Diagnostics.DebuggerHidden()]
        private static T Create__Instance__<T>(T Instance) where T : global::System.Windows.Forms.Form, new()
        {
            // A disposed form is treated like a missing one, so once the default FormInfo has been
            // closed and disposed, the next read builds a fresh one.
            if (Instance is null || Instance.IsDisposed)
            {
                if (MyForms.m_FormBeingCreated is not null)
                {
                    // The type stays registered while its constructor runs. If that constructor
                    // reads My.Forms.FormInfo on the same thread, this check throws instead of
                    // recursing until the stack overflows.
                    if (MyForms.m_FormBeingCreated.ContainsKey(typeof(T)))
                    {
                        throw new global::System.InvalidOperationException(global::Microsoft.VisualBasic.CompilerServices.Utils.GetResourceString("WinForms_RecursiveFormCreate"));
                    }
                }
                else
                {
                    MyForms.m_FormBeingCreated = new global::System.Collections.Hashtable();
                }

                MyForms.m_FormBeingCreated.Add(typeof(T), null);
                try
                {
                    // new T() on a generic type goes through reflection, which wraps a
                    // constructor's exception in TargetInvocationException.
                    return new T();
                }
                catch (global::System.Reflection.TargetInvocationException ex) when (ex.InnerException is not null)
                {
                    // The wrapper is recorded as the Visual Basic project error. It is then
                    // replaced by an InvalidOperationException that carries the constructor's own
                    // exception and message. A wrapper with no inner exception propagates
                    // unchanged.
                    global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                    throw new global::System.InvalidOperationException(global::Microsoft.VisualBasic.CompilerServices.Utils.GetResourceString("WinForms_SeeInnerException", ex.InnerException.Message), ex.InnerException);
                }
                finally
                {
                    // This runs on success and on failure, so a failed construction does not leave
                    // the type marked and block every later attempt.
                    MyForms.m_FormBeingCreated.Remove(typeof(T));
                }
            }
            else
            {
                return Instance;
            }
        }

        [global::System.Diagnostics.DebuggerHidden()]
        private void Dispose__Instance__<T>(ref T instance) where T : global::System.Windows.Forms.Form
        {
            // The FormInfo setter only calls this with a non-null cached form, so Dispose is never
            // called on null here.
            instance.Dispose();
            instance = null;
        }

        [global::System.Diagnostics.DebuggerHidden()]
        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        public MyForms()
        {
        }
    }

    [global::System.Runtime.InteropServices.ComVisible(false)]
    [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
    internal sealed class ThreadSafeObjectProvider<T>
        where T: new()
    {
        [global::System.ThreadStaticAttribute()]
        private static T m_ThreadStaticValue;

        internal T GetInstance
        {
            [global::System.Diagnostics.DebuggerHidden()]
            get
            {
                // A thread's first read builds T; later reads on that thread return the same
                // object, and other threads get their own.
                if (ThreadSafeObjectProvider<T>.m_ThreadStaticValue is null)
                {
                    ThreadSafeObjectProvider<T>.m_ThreadStaticValue = new T();
                }

                return ThreadSafeObjectProvider<T>.m_ThreadStaticValue;
            }
        }

        [global::System.Diagnostics.DebuggerHidden()]
        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        public ThreadSafeObjectProvider()
        {
        }
    }

}

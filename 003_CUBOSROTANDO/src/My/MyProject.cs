/*
 * Provides a per-thread lazy factory: each thread reading GetInstance gets its own T, created on
 * that thread's first read and reused afterwards.
 */
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Runtime.InteropServices;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic;

namespace CUBOS_ROTANDO.My
{
    [HideModuleName]
    [StandardModule]
    internal sealed class MyProject
    {

        [EditorBrowsable(EditorBrowsableState.Never)]
        [ComVisible(false)]
        internal sealed class ThreadSafeObjectProvider<T> where T : new()
        {
            /// <summary>
            /// ThreadStatic gives each thread its own slot starting at default, so creation happens
            /// in the getter rather than in an initializer.
            /// </summary>
            [ThreadStatic] private static T m_ThreadStaticValue;

            internal T GetInstance
            {
                [DebuggerHidden]
                get
                {
                    if (ReferenceEquals(m_ThreadStaticValue, null))
                        m_ThreadStaticValue = Activator.CreateInstance<T>();
                    return m_ThreadStaticValue;
                }
            }

            [EditorBrowsable(EditorBrowsableState.Never)]
            [DebuggerHidden]
            public ThreadSafeObjectProvider()
            {
            }
        }
    }
}

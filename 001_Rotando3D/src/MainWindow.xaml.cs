using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Controls;
using System.Windows.Markup;
using System.Windows.Media.Media3D;

namespace Rotando3D
{
    [DesignerGenerated()]
    public class MainWindow : System.Windows.Window, IComponentConnector
    {
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("ViewPort3D1")]
        private Viewport3D _ViewPort3D1;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("CamaraPrincipal")]
        private PerspectiveCamera _CamaraPrincipal;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("DirLuzPrincipal")]
        private DirectionalLight _DirLuzPrincipal;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("NuestroModelo")]
        private ModelVisual3D _NuestroModelo;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("MeshPrincipal")]
        private MeshGeometry3D _MeshPrincipal;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("matdiffuseprincipal")]
        private DiffuseMaterial _matdiffuseprincipal;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("rotando")]
        private AxisAngleRotation3D _rotando;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("slider1")]
        private Slider _slider1;
        private bool _contentLoaded;

        // Métodos de acceso
        [DebuggerNonUserCode]
        [CompilerGenerated]
        internal virtual Viewport3D ViewPort3D1
        {
            get
            {
                return _ViewPort3D1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _ViewPort3D1 = value;
            }
        }
        [DebuggerNonUserCode]
        [CompilerGenerated]
        internal virtual PerspectiveCamera CamaraPrincipal
        {
            get
            {
                return _CamaraPrincipal;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _CamaraPrincipal = value;
            }
        }
        [DebuggerNonUserCode]
        [CompilerGenerated]
        internal virtual DirectionalLight DirLuzPrincipal
        {
            get
            {
                return _DirLuzPrincipal;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _DirLuzPrincipal = value;
            }
        }
        [DebuggerNonUserCode]
        [CompilerGenerated]
        internal virtual ModelVisual3D NuestroModelo
        {
            get
            {
                return _NuestroModelo;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _NuestroModelo = value;
            }
        }
        [DebuggerNonUserCode]
        [CompilerGenerated]
        internal virtual MeshGeometry3D MeshPrincipal
        {
            get
            {
                return _MeshPrincipal;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _MeshPrincipal = value;
            }
        }
        [DebuggerNonUserCode]
        [CompilerGenerated]
        internal virtual DiffuseMaterial matdiffuseprincipal
        {
            get
            {
                return _matdiffuseprincipal;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _matdiffuseprincipal = value;
            }
        }
        [DebuggerNonUserCode]
        [CompilerGenerated]
        internal virtual AxisAngleRotation3D rotando
        {
            get
            {
                return _rotando;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _rotando = value;
            }
        }
        [DebuggerNonUserCode]
        [CompilerGenerated]
        internal virtual Slider slider1
        {
            get
            {
                return _slider1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _slider1 = value;
            }
        }

        public MainWindow() : base()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Loads the compiled layout of this window.
        /// </summary>
        [DebuggerNonUserCode()]
        [System.CodeDom.Compiler.GeneratedCodeAttribute("PresentationBuildTasks", "4.0.0.0")]
        public void InitializeComponent()
        {
            if (_contentLoaded)
            {
                return;
            }
            _contentLoaded = true;
            var resourceLocater = new Uri("/Rotando3D;component/mainwindow.xaml", UriKind.Relative);
            System.Windows.Application.LoadComponent(this, resourceLocater);
        }

        [DebuggerNonUserCode()]
        [System.CodeDom.Compiler.GeneratedCodeAttribute("PresentationBuildTasks", "4.0.0.0")]
        [EditorBrowsable(EditorBrowsableState.Never)]
        public void Connect(int connectionId, object target)
        {
            if (connectionId == 1)
            {
                ViewPort3D1 = (Viewport3D)target;
                return;
            }
            else if (connectionId == 2)
            {
                CamaraPrincipal = (PerspectiveCamera)target;
                return;
            }
            else if (connectionId == 3)
            {
                DirLuzPrincipal = (DirectionalLight)target;
                return;
            }
            else if (connectionId == 4)
            {
                NuestroModelo = (ModelVisual3D)target;
                return;
            }
            else if (connectionId == 5)
            {
                MeshPrincipal = (MeshGeometry3D)target;
                return;
            }
            else if (connectionId == 6)
            {
                matdiffuseprincipal = (DiffuseMaterial)target;
                return;
            }
            else if (connectionId == 7)
            {
                rotando = (AxisAngleRotation3D)target;
                return;
            }
            else if (connectionId == 8)
            {
                slider1 = (Slider)target;
                return;
            }
            _contentLoaded = true;
        }
    }
}

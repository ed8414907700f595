/*
 * Slides a perspective camera along X while keeping it aimed at the origin. A 55 ms timer steps X
 * and writes it to Slider1, whose change handler moves the camera through SetX, so the timer and
 * manual dragging share one path; the button pauses or resumes the timer.
 */
using System;
using System.Windows;
using System.Windows.Media.Media3D;
using System.Windows.Threading;
namespace CUBOS_ROTANDO
{
    public partial class MainWindow
    {
        private void InitializeInstanceFields()
        {
            X = -40d;
            newpcam = new PerspectiveCamera();
            Pos1 = new Point3D(-40d, 40d, 40d);
            Dir1 = new Point3D(40d, -40d, -40d);
        }

        private double X;
        private PerspectiveCamera newpcam;
        private Point3D Pos1;
        private Point3D Dir1;
        private DispatcherTimer timer;

        public MainWindow()
        {
            Loaded += Window1_Loaded;
            InitializeInstanceFields();
            InitializeComponent();
        }

        private void Window1_Loaded(object sender, RoutedEventArgs e)
        {
            Viewport3D1.Camera = newpcam;
            newpcam.Position = Pos1;
            newpcam.LookDirection = (Vector3D)Dir1;
            timer = new DispatcherTimer();
            timer.Interval = TimeSpan.FromMilliseconds(55.0d);
            timer.Tick += timer_Tick;
            timer.Start();
        }

        private void SetX(double X)
        {
            // Direction is always the negated position, e.g. X=10 gives position (10,40,40) and
            // direction (-10,-40,-40), so the camera keeps looking at the origin.
            Pos1.X = X;
            Dir1.X = -X;
            newpcam.Position = Pos1;
            newpcam.LookDirection = (Vector3D)Dir1;
        }

        public void timer_Tick(object sender, EventArgs e)
        {
            // Wraps from past 100 back to -40, so one sweep takes 141 ticks, about 7.8 s at 55 ms.
            X += 1.0d;
            if (X > 100.0d)
                X = -40.0d;
            Slider1.Value = X;
        }

        private void Slider1_ValueChanged(object sender, RoutedPropertyChangedEventArgs<double> e)
        {
            SetX(Slider1.Value);
        }

        private void Button1_click(object sender, RoutedEventArgs e)
        {
            timer.IsEnabled = !timer.IsEnabled;
        }
    }
}

// Stand-in for the gauge ActiveX control (AxCARLib.AxCar, an AxHost wrapper of CARLib's Car
// coclass). There is no COM on this host, so this plain Windows Forms control takes its place:
// it keeps only the members the calculator uses and draws a round dial showing the last Value.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
namespace AxCARLib
{
	public class AxCar : Control, ISupportInitialize
	{
		private double value;

		public AxCar()
		{
			SetStyle(ControlStyles.AllPaintingInWmPaint | ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw | ControlStyles.UserPaint, true);
		}

		/// <summary>The reading the needle points at; setting it repaints the dial.</summary>
		public double Value
		{
			get { return value; }
			set { this.value = value; Invalidate(); }
		}

		/// <summary>The saved state of the real control; the designer hands it over and nothing reads it.</summary>
		public AxHost.State OcxState { get; set; }

		public void BeginInit()
		{
		}

		public void EndInit()
		{
		}

		/// <summary>Full scale is the smallest of 10, 20 or 50 times a power of ten that holds the value.</summary>
		private static double FullScale(double reading)
		{
			double decade = 1;
			while (true)
			{
				foreach (double step in new double[] { 10, 20, 50 })
				{
					if (Math.Abs(reading) <= step * decade)
					{
						return step * decade;
					}
				}
				decade *= 10;
			}
		}

		protected override void OnPaint(PaintEventArgs e)
		{
			Graphics g = e.Graphics;
			g.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias;
			Rectangle dial = new Rectangle(1, 1, Width - 3, Height - 3);
			g.FillEllipse(Brushes.Black, dial);
			g.DrawEllipse(Pens.Silver, dial);
			float cx = dial.X + dial.Width / 2f, cy = dial.Y + dial.Height / 2f, r = dial.Width / 2f - 4;
			double scale = FullScale(value);
			// The scale runs clockwise over 270 degrees, from lower left (0) to lower right (full scale).
			for (int tick = 0; tick <= 10; tick++)
			{
				double a = (135 + 27 * tick) * Math.PI / 180;
				g.DrawLine(Pens.Lavender, cx + (float)(Math.Cos(a) * r * 0.85), cy + (float)(Math.Sin(a) * r * 0.85), cx + (float)(Math.Cos(a) * r), cy + (float)(Math.Sin(a) * r));
			}
			double needle = (135 + 270 * Math.Max(0, Math.Min(1, value / scale))) * Math.PI / 180;
			using (Pen pen = new Pen(Color.OrangeRed, 2))
			{
				g.DrawLine(pen, cx, cy, cx + (float)(Math.Cos(needle) * r * 0.8), cy + (float)(Math.Sin(needle) * r * 0.8));
			}
			using (StringFormat centre = new StringFormat { Alignment = StringAlignment.Center })
			{
				g.DrawString(value.ToString("0.###"), Font, Brushes.Lavender, new RectangleF(dial.X, cy + r / 3, dial.Width, r), centre);
			}
		}
	}
}

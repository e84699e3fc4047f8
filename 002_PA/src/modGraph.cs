using System.Drawing;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace PA
{
	[StandardModule]
	internal sealed class modGraph
	{
		/// <summary>
		/// Copies the current frame via the clipboard and inverts each RGB channel (e.g. 200
		/// becomes 55); alpha is dropped because FromArgb with three values makes it opaque.
		/// </summary>
		public static Bitmap InvertPicturesFromCapturedWindow()
		{
			// The copy message puts the frame on the clipboard, so it must be sent before the
			// clipboard is read.
			modWebcam.SendMessage(modWebcam.hHwnd, 1054, 0, 0);
			Bitmap bitmap;
			IDataObject dataObject = Clipboard.GetDataObject();
			if (dataObject == null)
			{
				return null;
			}
			bitmap = (Bitmap)(object)(Image)dataObject.GetData(typeof(Bitmap));
			if (bitmap == null)
			{
				return null;
			}
			checked
			{
				int num2 = default(int);
				int num3 = default(int);
				int num4 = default(int);
				for (int i = 0; i <= bitmap.Width - 1; i++)
				{
					int num = bitmap.Height - 1;
					for (int j = 0; j <= num; j++)
					{
						num2 = 255 - bitmap.GetPixel(i, j).R;
						num3 = 255 - bitmap.GetPixel(i, j).G;
						num4 = 255 - bitmap.GetPixel(i, j).B;
						bitmap.SetPixel(i, j, Color.FromArgb(num2, num3, num4));
					}
				}
				dataObject = null;
				return bitmap;
			}
		}
	}
}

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
			modWebcam.SendMessage(modWebcam.hHwnd, modWebcam.WM_CAP_EDIT_COPY, 0, 0);
			Bitmap bitmap;
			IDataObject dataObject = Clipboard.GetDataObject();
			if (dataObject == null)
			{
				return null;
			}
			bitmap = (Bitmap)dataObject.GetData(typeof(Bitmap));
			if (bitmap == null)
			{
				return null;
			}
			checked
			{
				int red = default(int);
				int green = default(int);
				int blue = default(int);
				for (int i = 0; i <= bitmap.Width - 1; i++)
				{
					for (int j = 0; j <= bitmap.Height - 1; j++)
					{
						red = 255 - bitmap.GetPixel(i, j).R;
						green = 255 - bitmap.GetPixel(i, j).G;
						blue = 255 - bitmap.GetPixel(i, j).B;
						bitmap.SetPixel(i, j, Color.FromArgb(red, green, blue));
					}
				}
				return bitmap;
			}
		}
	}
}

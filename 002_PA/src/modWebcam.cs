using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace PA
{
	[StandardModule]
	internal sealed class modWebcam
	{
		/// <summary>
		/// Layouts mirror the Win32 bitmap and capture-status structures passed by reference to
		/// SendMessage, so field order and sizes must not change.
		/// </summary>
		public struct BITMAPINFOHEADER
		{
			public int biSize;

			public int biWidth;

			public int biHeight;

			public short biPlanes;

			public short biBitCount;

			public int biCompression;

			public int biSizeImage;

			public int biXPelsPerMeter;

			public int biYPelsPerMeter;

			public int biClrUsed;

			public int biClrImportant;
		}

		public struct RGBQUAD
		{
			public byte rgbBlue;

			public byte rgbGreen;

			public byte rgbRed;

			public byte rgbReserved;
		}

		public struct BITMAPINFO
		{
			public BITMAPINFOHEADER bmiHeader;

			public RGBQUAD bmiColors;
		}

		public struct POINTAPI
		{
			public int x;

			public int y;
		}

		public struct CAPSTATUS
		{
			public int uiImageWidth;

			public int uiImageHeight;

			public int fLiveWindow;

			public int fOverlayWindow;

			public int fScale;

			public POINTAPI ptScroll;

			public int fUsingDefaultPalette;

			public int fAudioHardware;

			public int fCapFileExists;

			public int dwCurrentVideoFrame;

			public int dwCurrentVideoFramesDropped;

			public int dwCurrentWaveSamples;

			public int dwCurrentTimeElapsedMS;

			public int hPalCurrent;

			public int fCapturingNow;

			public int dwReturn;

			public int wNumVideoAllocated;

			public int wNumAudioAllocated;
		}

		public static string gWebcamImagePath;

		/// <summary>
		/// Message numbers are offsets from WM_CAP (1024), e.g. set video format is 1024 + 45 =
		/// 1069.
		/// </summary>
		public const short WM_CAP = 1024;

		public const int WM_CAP_DRIVER_CONNECT = 1034;

		public const int WM_CAP_DRIVER_DISCONNECT = 1035;

		public const int WM_CAP_EDIT_COPY = 1054;

		public const int WM_CAP_DRIVER_GET_CAPS = 1038;

		public const int WM_CAP_GET_STATUS = 1078;

		public const int WM_CAP_DLG_VIDEOFORMAT = 1065;

		public const int WM_CAP_DLG_VIDEOSOURCE = 1066;

		public const int WM_CAP_DLG_VIDEODISPLAY = 1067;

		public const int WM_CAP_GET_VIDEOFORMAT = 1068;

		public const int WM_CAP_SET_VIDEOFORMAT = 1069;

		public const int WM_CAP_DLG_VIDEOCOMPRESSION = 1070;

		public const int WM_CAP_SET_PREVIEW = 1074;

		public const int WM_CAP_SET_PREVIEWRATE = 1076;

		public const int WM_CAP_SET_SCALE = 1077;

		public const int WS_CHILD = 1073741824;

		public const int WS_VISIBLE = 268435456;

		public static int iDevice = 0;

		public static int hHwnd;

		public const short SWP_NOSIZE = 1;

		public const short HWND_BOTTOM = 1;

		private static BITMAPINFO bmp;

		[DllImport("user32", EntryPoint = "SendMessageA", CharSet = CharSet.Ansi, SetLastError = true, ExactSpelling = true)]
		public static extern int SendMessage(int hwnd, int wMsg, int wParam, [MarshalAs(UnmanagedType.AsAny)] object lParam);

		[DllImport("user32", EntryPoint = "SendMessageA", CharSet = CharSet.Ansi, SetLastError = true, ExactSpelling = true)]
		public static extern bool SendMessageCapStatus(int hwnd, int wMsg, int wParam, ref CAPSTATUS lParam);

		[DllImport("user32", EntryPoint = "SendMessageA", CharSet = CharSet.Ansi, SetLastError = true, ExactSpelling = true)]
		public static extern bool SendMessageCapVideoFormat(int hwnd, int wMsg, int wParam, ref BITMAPINFO lParam);

		[DllImport("user32", EntryPoint = "SendMessageA", CharSet = CharSet.Ansi, SetLastError = true, ExactSpelling = true)]
		public static extern int SendMessageAsBitMap(int hWnd, int wMsg, int wParam, ref BITMAPINFO lParam);

		[DllImport("user32", CharSet = CharSet.Ansi, SetLastError = true, ExactSpelling = true)]
		public static extern bool DestroyWindow(int hndw);

		[DllImport("avicap32.dll", CharSet = CharSet.Ansi, SetLastError = true, ExactSpelling = true)]
		public static extern int capCreateCaptureWindowA([MarshalAs(UnmanagedType.VBByRefStr)] ref string lpszWindowName, int dwStyle, int x, int y, int nWidth, short nHeight, int hWndParent, int nID);

		[DllImport("avicap32.dll", CharSet = CharSet.Ansi, SetLastError = true, ExactSpelling = true)]
		public static extern bool capGetDriverDescriptionA(short wDriver, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpszName, int cbName, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpszVer, int cbVer);

		/// <summary>
		/// Sends the set-video-format message (1069); the driver reports success with a non-zero
		/// result.
		/// </summary>
		public static bool capSetVideoFormat(int hCapWnd, ref BITMAPINFO BmpFormat, int CapFormatSize)
		{
			return SendMessageAsBitMap(hCapWnd, WM_CAP_SET_VIDEOFORMAT, CapFormatSize, ref BmpFormat) != 0;
		}

		public static void ChangeTO640x480(int w, int h)
		{
			BITMAPINFO lParam = default(BITMAPINFO);
			lParam.bmiHeader.biWidth = w;
			lParam.bmiHeader.biHeight = h;
			// The result is only reported to the user in a message box; the format is not read
			// back.
			if (SendMessage(hHwnd, WM_CAP_SET_VIDEOFORMAT, Strings.Len(lParam), lParam) != 0)
			{
				Interaction.MsgBox("Supported");
			}
			else
			{
				Interaction.MsgBox("Not supported");
			}
		}

		public static void SetVideoFormat(ref BITMAPINFO VideoFormat)
		{
			// wParam carries the structure size in bytes, which the driver uses to know how much
			// of lParam to read.
			if (SendMessage(hHwnd, WM_CAP_SET_VIDEOFORMAT, Marshal.SizeOf(typeof(BITMAPINFO)), VideoFormat) == 0)
			{
				Interaction.MsgBox("SendMessage WM_CAP_SET_VIDEOFORMAT");
			}
		}

		/// <summary>
		/// Reads the current format first so the size change keeps every other header field; only
		/// the last send decides the returned result.
		/// </summary>
		public static bool fn_set_video_size(int w, int h)
		{
			bool result = default(bool);
			BITMAPINFO lParam = default(BITMAPINFO);
			result = SendMessageCapVideoFormat(hHwnd, WM_CAP_GET_VIDEOFORMAT, Marshal.SizeOf(lParam), ref lParam);
			lParam.bmiHeader.biWidth = w;
			lParam.bmiHeader.biHeight = h;
			result = SendMessageCapVideoFormat(hHwnd, WM_CAP_SET_VIDEOFORMAT, Marshal.SizeOf(lParam), ref lParam);
			return result;
		}
	}
}

/* Stand-in for the two user32 calls GUI_Home makes to drag its borderless window.
   Windows' window manager is the host and is not rebuilt: both calls do nothing.
   Built as libuser32.DLL.so beside GUIArduino.exe, where Mono looks for "user32.DLL". */
int ReleaseCapture(void) { return 0; }

int SendMessage(void *hWnd, int wMsg, int wParam, int lParam) { return 0; }

/* Stand-in for the Windows calls that Mono cannot give (user32 and uxtheme), on X11.
   Built as libuser32.so and libuxtheme.so, which Mono loads for "user32.dll" and "uxtheme.dll". */
#include <X11/Xlib.h>
#include <X11/Xatom.h>

static Display *display;

/* The window that has the X input focus. */
unsigned long GetForegroundWindow(void)
{
	Window focus;
	int revert;
	if (!display && !(display = XOpenDisplay(NULL)))
		return 0;
	XGetInputFocus(display, &focus, &revert);
	return focus == PointerRoot ? 0 : focus;
}

/* The _NET_WM_PID of the window or of its nearest ancestor that has one; 0 when none. */
unsigned int GetWindowThreadProcessId(unsigned long window, unsigned int *processId)
{
	Atom pidAtom, type;
	int format;
	unsigned long count, after;
	unsigned char *data;
	Window root, parent, *children;
	unsigned int childCount, pid = 0;
	if (!display && !(display = XOpenDisplay(NULL)))
		window = None;
	else
		pidAtom = XInternAtom(display, "_NET_WM_PID", False);
	while (window != None) {
		data = NULL;
		if (XGetWindowProperty(display, window, pidAtom, 0, 1, False, XA_CARDINAL, &type, &format,
				&count, &after, &data) == Success && data != NULL && count == 1)
			pid = (unsigned int)*(unsigned long *)data;
		if (data != NULL)
			XFree(data);
		if (pid != 0 || !XQueryTree(display, window, &root, &parent, &children, &childCount))
			break;
		if (children != NULL)
			XFree(children);
		window = parent == root ? None : parent;
	}
	if (processId != NULL)
		*processId = pid;
	return pid;
}

/* Themes are Windows' own: nothing to do. */
int SetWindowTheme(unsigned long window, const void *subAppName, const void *subIdList)
{
	return 0;
}

/* Device stand-in for GetDeviceCaps of gdi32, a Windows DLL: MarginInfo asks it for the hard
   margins of the printer. The print preview and the CUPS PDF queue have no unprintable border,
   and Mono's printer graphics count 100 units to the inch. */
#define LOGPIXELSX 88
#define LOGPIXELSY 90

int GetDeviceCaps(int hdc, int index)
{
    (void)hdc;
    return index == LOGPIXELSX || index == LOGPIXELSY ? 100 : 0;
}

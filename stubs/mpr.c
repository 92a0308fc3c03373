/* Stand-in for Windows' mpr.dll, built to libmpr.so beside the exe off Windows. WNetGetConnectionA
   answers as Windows does for a drive that is no network connection: ERROR_NOT_CONNECTED (2250),
   the buffer left as it is. */
int WNetGetConnectionA(const char *localName, char *remoteName, int *length)
{
    return 2250;
}

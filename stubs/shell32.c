/* Stand-in for the Windows shell's shell32.dll, which cannot be had under Mono on Linux.
 * modRegistry.CreateFileAssociation calls SHChangeNotify after writing the .cpb association, to
 * make Explorer refresh its icons. There is no Explorer here, so the stand-in does nothing.
 * Built as libshell32.so, the name under which Mono looks for "shell32.dll". */
void SHChangeNotify(int wEventId, int uFlags, int dwItem1, int dwItem2)
{
}

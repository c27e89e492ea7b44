/* Stand-in for hhctrl.ocx's HtmlHelpA (009 Module1's HtmlHelp, the Help menus). The Windows help
 * viewer cannot be had; the call returns at once and shows no window (0: no help window). */
int HtmlHelpA(int caller, const char *file, int command, int data)
{
    return 0;
}

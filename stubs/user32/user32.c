/*
 * Stand-in for USER32.DLL's GetSystemMenu and RemoveMenu, the two Windows functions that
 * Common's OfferBaseLargeForm and OfferBaseMiddleForm call to hide the close button.
 * Windows DLLs are not to be had under Mono; Common.dll.config maps USER32.DLL to this library.
 * There is no system menu here: the window handle stands for its menu, and removing an item
 * succeeds without changing anything.
 */
void *GetSystemMenu(void *hWnd, int bRevert)
{
    (void)bRevert;
    return hWnd;
}

int RemoveMenu(void *hMenu, int nPosition, int wFlags)
{
    (void)hMenu;
    (void)nPosition;
    (void)wFlags;
    return 1;
}

/* Stand-in for Windows' desktop window manager (dwmapi.dll), a part of the host that Linux lacks.
   The three functions that mainmenu calls answer as Windows does with composition off. */
#include <stdint.h>

#define S_OK 0
#define DWM_E_COMPOSITIONDISABLED ((int32_t)0x80263001)

int32_t DwmIsCompositionEnabled(int32_t *pfEnabled)
{
    *pfEnabled = 0;
    return S_OK;
}

int32_t DwmSetWindowAttribute(void *hwnd, int32_t attr, const void *value, int32_t size)
{
    return DWM_E_COMPOSITIONDISABLED;
}

int32_t DwmExtendFrameIntoClientArea(void *hwnd, const void *margins)
{
    return DWM_E_COMPOSITIONDISABLED;
}

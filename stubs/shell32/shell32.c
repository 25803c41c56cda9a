/* Stand-in for the one call the program makes into Windows' shell32.dll: ShellExecuteA, with
   which LancerPageWeb opens a web page. It hands lpFile to the desktop's opener, xdg-open,
   found on PATH, and answers as Windows does: a value above 32 when the opener started, 2
   (file not found) when it could not be started. The opener is waited for in a thread of its
   own, so that it leaves no zombie process. Mono reaches it through the dllmap in
   CHEQUEEXPRESS.exe.config (not on Windows, where the real shell32.dll answers). */
#include <pthread.h>
#include <spawn.h>
#include <stdint.h>
#include <stdlib.h>
#include <sys/wait.h>

extern char **environ;

static void *attendre(void *processus)
{
    waitpid((pid_t)(intptr_t)processus, NULL, 0);
    return NULL;
}

int32_t ShellExecuteA(int32_t hwnd, const char *operation, const char *fichier,
                      const char *parametres, const char *dossier, int32_t affichage)
{
    (void)hwnd; (void)operation; (void)parametres; (void)dossier; (void)affichage;
    char *arguments[] = { "xdg-open", (char *)fichier, NULL };
    pid_t processus;
    pthread_t fil;
    if (fichier == NULL || posix_spawnp(&processus, "xdg-open", NULL, NULL, arguments, environ) != 0)
        return 2;
    if (pthread_create(&fil, NULL, attendre, (void *)(intptr_t)processus) == 0)
        pthread_detach(fil);
    return 42;
}

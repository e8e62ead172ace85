/* Stand-in for the three kernel32.dll calls that TorsaRel.GTASA makes to read the game's memory:
   the dllmap in App.config points Mono at this file's build, libkernel32.so, off Windows. A process
   handle is the process id; memory is read with process_vm_readv. */
#define _GNU_SOURCE
#include <signal.h>
#include <stdint.h>
#include <sys/uio.h>

intptr_t OpenProcess(int access, int inherit, int id)
{
    return kill(id, 0) == 0 ? id : 0;
}

int ReadProcessMemory(intptr_t process, intptr_t address, void *buffer, int size, int *read)
{
    struct iovec local = { buffer, size }, remote = { (void *)address, size };
    ssize_t count = process_vm_readv(process, &local, 1, &remote, 1, 0);
    if (read)
        *read = count < 0 ? 0 : count;
    return count == size;
}

int CloseHandle(intptr_t handle)
{
    return handle != 0;
}

/* Stand-in for BMS1.dll, a native Windows library that is not to be had: Mono loads this file's
   build, libBMS1.so, for DllImport("BMS1.dll"). It holds the exports that the program calls, with
   the signatures that TorsaRel.ImportedMethods declares. The game is the process named gta_sa; its
   memory is read with process_vm_readv at the addresses of version 1.0. */
#define _GNU_SOURCE
#include <dirent.h>
#include <math.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <sys/uio.h>

/* The id of the running game, or 0. */
static pid_t game(void)
{
    DIR *proc = opendir("/proc");
    struct dirent *entry;
    char path[300], name[32];
    pid_t pid = 0;

    while (proc && !pid && (entry = readdir(proc))) {
        snprintf(path, sizeof path, "/proc/%s/comm", entry->d_name);
        FILE *comm = fopen(path, "r");
        if (!comm)
            continue;
        if (fgets(name, sizeof name, comm) && strcmp(name, "gta_sa\n") == 0)
            pid = atoi(entry->d_name);
        fclose(comm);
    }
    if (proc)
        closedir(proc);
    return pid;
}

/* Reads size bytes at the game's 32-bit address into buffer; leaves it as it was when they can't be read. */
static void peek(pid_t pid, uint32_t address, void *buffer, size_t size)
{
    struct iovec local = { buffer, size }, remote = { (void *)(uintptr_t)address, size };
    process_vm_readv(pid, &local, 1, &remote, 1, 0);
}

int IsGameStarted(void)
{
    return game() != 0;
}

/* X, Y, Z of the player, and the heading in degrees. */
float *GetPlayerCoordinates(void)
{
    static float coordinates[4];
    pid_t pid = game();
    uint32_t ped = 0, matrix = 0;
    float heading = 0;

    memset(coordinates, 0, sizeof coordinates);
    peek(pid, 0xB6F5F0, &ped, 4);
    peek(pid, ped + 0x14, &matrix, 4);
    peek(pid, matrix + 0x30, coordinates, 12);
    peek(pid, ped + 0x558, &heading, 4);
    coordinates[3] = heading * 180 / M_PI;
    return coordinates;
}

/* The primary and secondary colour of the player's vehicle; 0 and 0 on foot. */
unsigned char *getcolours(void)
{
    static unsigned char colours[2];
    pid_t pid = game();
    uint32_t vehicle = 0;

    memset(colours, 0, sizeof colours);
    peek(pid, 0xBA18FC, &vehicle, 4);
    peek(pid, vehicle + 0x434, colours, 2);
    return colours;
}

static void opcode(FILE *script, uint16_t code)
{
    fputc(code & 0xFF, script);
    fputc(code >> 8, script);
}

static void number(FILE *script, int type, const void *value, size_t size)
{
    fputc(type, script);
    fwrite(value, 1, size, script); /* little-endian, as the script is */
}

/* An integer as int8 where it fits, else as int32. */
static void integer(FILE *script, int32_t value)
{
    int8_t small = value;
    if (small == value)
        number(script, 0x04, &small, 1);
    else
        number(script, 0x01, &value, 4);
}

static void local0(FILE *script)
{
    uint16_t index = 0;
    number(script, 0x03, &index, 2);
}

/* Writes the compiled script ScriptName: 03A4 name, 014B parked car generator 0@, 014C 0@ 101, 0A93.
   Returns 0, or 1 when the file can't be written. */
int CreateParkedCar(const char *ScriptName, float CarX, float CarY, float CarZ, float CarAngle, int ModelID,
                    int Color1, int Color2, int ForceSpawn, int Alarm, int Doorlock, int MinDelay, int MaxDelay)
{
    FILE *script = fopen(ScriptName, "wb");
    if (!script)
        return 1;

    const char *base = strrchr(ScriptName, '/');
    base = base ? base + 1 : ScriptName;
    size_t length = strlen(base);
    if (length >= 3 && strcmp(base + length - 3, ".cs") == 0)
        length -= 3;
    char name[8] = { 0 };
    memcpy(name, base, length > 7 ? 7 : length);

    opcode(script, 0x03A4);
    number(script, 0x09, name, 8);
    opcode(script, 0x014B);
    float floats[] = { CarX, CarY, CarZ, CarAngle };
    for (int i = 0; i < 4; i++)
        number(script, 0x06, &floats[i], 4);
    int32_t integers[] = { ModelID, Color1, Color2, ForceSpawn, Alarm, Doorlock, MinDelay, MaxDelay };
    for (int i = 0; i < 8; i++)
        integer(script, integers[i]);
    local0(script);
    opcode(script, 0x014C);
    local0(script);
    integer(script, 101);
    opcode(script, 0x0A93);
    return ferror(script) | fclose(script) ? 1 : 0;
}

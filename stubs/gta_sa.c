/* Stand-in for the game (version 1.0), which is not rebuilt: a process named gta_sa that holds the
   player's state in its memory at the game's addresses and waits until it is ended.
   Usage: gta_sa X Y Z ANGLE [MODEL COLOUR1 COLOUR2]; the angle in degrees; no model: on foot. */
#include <math.h>
#include <stdint.h>
#include <stdio.h>
#include <stdlib.h>
#include <sys/mman.h>
#include <unistd.h>

#define AT(address, type) (*(type *)(uintptr_t)(address))

int main(int argc, char **argv)
{
    if (argc != 5 && argc != 8) {
        fprintf(stderr, "usage: gta_sa X Y Z ANGLE [MODEL COLOUR1 COLOUR2]\n");
        return 2;
    }
    /* Pointers are 32-bit: the data lies below 4 GiB, from 0xB6F000 on. */
    if (mmap((void *)0xB6F000, 0x40000, PROT_READ | PROT_WRITE, MAP_PRIVATE | MAP_ANONYMOUS | MAP_FIXED, -1, 0) == MAP_FAILED) {
        perror("gta_sa: mmap");
        return 1;
    }
    uint32_t ped = 0xBA2000, matrix = 0xBA3000, vehicle = 0xBA4000;
    AT(0xB6F5F0, uint32_t) = ped;
    AT(ped + 0x14, uint32_t) = matrix;
    AT(matrix + 0x30, float) = atof(argv[1]);
    AT(matrix + 0x34, float) = atof(argv[2]);
    AT(matrix + 0x38, float) = atof(argv[3]);
    AT(ped + 0x558, float) = atof(argv[4]) * M_PI / 180;
    if (argc == 8) {
        AT(0xBA18FC, uint32_t) = vehicle;
        AT(vehicle + 0x22, uint16_t) = atoi(argv[5]);
        AT(vehicle + 0x434, uint8_t) = atoi(argv[6]);
        AT(vehicle + 0x435, uint8_t) = atoi(argv[7]);
    }
    for (;;)
        pause();
}

' The controller class HPM6_PPU (written by the 002 work).

' The controller class HPM6 (written by the 003 work).

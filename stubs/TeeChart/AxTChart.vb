' Stand-in for the TeeChart ActiveX chart (AxTeeChart.AxTChart, TeeChart.ISeries).

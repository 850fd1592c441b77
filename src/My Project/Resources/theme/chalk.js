// Theme 'chalk' for ECharts: a plain palette.
echarts.registerTheme('chalk', {color: ['#fc97af', '#87f7cf', '#f7f494', '#72ccff', '#f7c5a0', '#d4a4eb', '#d2f5a6', '#76f2f2']});

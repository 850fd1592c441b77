// Theme 'halloween' for ECharts: a plain palette.
echarts.registerTheme('halloween', {color: ['#ff715e', '#ffaf51', '#ffee51', '#8c6ac4', '#715c87']});
